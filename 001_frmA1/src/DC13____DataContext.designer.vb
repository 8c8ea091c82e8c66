Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC13廠商資料DataContext
    Inherits System.Data.Linq.DataContext

Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New AttributeMappingSource

Public Sub New()
MyBase.New(My.MySettings.Default.東莞利羽ConnectionString, mappingSource)
End Sub

Public Sub New(ByVal connection As String)
MyBase.New(connection, mappingSource)
End Sub

Public Sub New(ByVal connection As System.Data.IDbConnection)
MyBase.New(connection, mappingSource)
End Sub

Public Sub New(ByVal connection As String, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
MyBase.New(connection, mappingSource)
End Sub

Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As System.Data.Linq.Mapping.MappingSource)
MyBase.New(connection, mappingSource)
End Sub

Public ReadOnly Property X21廠商資料() As System.Data.Linq.Table(Of DC13.X21廠商資料)
Get
Return Me.GetTable(Of DC13.X21廠商資料)
End Get
End Property

Public ReadOnly Property X25廠商紙箱() As System.Data.Linq.Table(Of DC13.X25廠商紙箱)
Get
Return Me.GetTable(Of DC13.X25廠商紙箱)
End Get
End Property

Public ReadOnly Property X23廠商帳務() As System.Data.Linq.Table(Of DC13.X23廠商帳務)
Get
Return Me.GetTable(Of DC13.X23廠商帳務)
End Get
End Property

Public ReadOnly Property X21廠商資料B() As System.Data.Linq.Table(Of DC13.X21廠商資料B)
Get
Return Me.GetTable(Of DC13.X21廠商資料B)
End Get
End Property

Public ReadOnly Property X25廠商合版() As System.Data.Linq.Table(Of DC13.X25廠商合版)
Get
Return Me.GetTable(Of DC13.X25廠商合版)
End Get
End Property

Public ReadOnly Property X25其他資料() As System.Data.Linq.Table(Of DC13.X25其他資料)
Get
Return Me.GetTable(Of DC13.X25其他資料)
End Get
End Property

Public ReadOnly Property X25東莞其他() As System.Data.Linq.Table(Of DC13.X25東莞其他)
Get
Return Me.GetTable(Of DC13.X25東莞其他)
End Get
End Property
End Class
