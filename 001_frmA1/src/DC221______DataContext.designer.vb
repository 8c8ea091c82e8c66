Option Strict Off
Option Explicit On

<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="ixmelix")> Partial Public Class DC221加入異動紀錄DataContext
  Inherits System.Data.Linq.DataContext

  Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New System.Data.Linq.Mapping.AttributeMappingSource()

  Partial Private Sub OnCreated()
  End Sub

  Public Sub New()
    MyBase.New(My.MySettings.Default.欣興印刷ConnectionString2, mappingSource)
    OnCreated()
  End Sub

  Public Sub New(ByVal connection As String)
    MyBase.New(connection, mappingSource)
    OnCreated()
  End Sub

  Public Sub New(ByVal connection As System.Data.IDbConnection)
    MyBase.New(connection, mappingSource)
    OnCreated()
  End Sub

  Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
    OnCreated()
  End Sub

  Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
    MyBase.New(connection, mappingSource)
    OnCreated()
  End Sub

  Public ReadOnly Property 異動紀錄() As System.Data.Linq.Table(Of DC221.異動紀錄)
    Get
      Return Me.GetTable(Of DC221.異動紀錄)()
    End Get
  End Property

  Public ReadOnly Property V異動ByChar() As System.Data.Linq.Table(Of DC221.V異動ByChar)
    Get
      Return Me.GetTable(Of DC221.V異動ByChar)()
    End Get
  End Property

  Public ReadOnly Property V異動ByInt() As System.Data.Linq.Table(Of DC221.V異動ByInt)
    Get
      Return Me.GetTable(Of DC221.V異動ByInt)()
    End Get
  End Property

  Public ReadOnly Property 異動紀錄B() As System.Data.Linq.Table(Of DC221.異動紀錄B)
    Get
      Return Me.GetTable(Of DC221.異動紀錄B)()
    End Get
  End Property
End Class
