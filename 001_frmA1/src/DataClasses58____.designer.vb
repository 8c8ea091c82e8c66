Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions
Imports System.Reflection



<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="東莞利羽")>  _
Partial Public Class DC68東莞帳款DataContext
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
    
    Public ReadOnly Property 應收沖帳() As System.Data.Linq.Table(Of frm.A1.DC68.應收沖帳)
        Get
            Return Me.GetTable(Of frm.A1.DC68.應收沖帳)
        End Get
    End Property
    
    Public ReadOnly Property 應付沖帳() As System.Data.Linq.Table(Of frm.A1.DC68.應付沖帳)
        Get
            Return Me.GetTable(Of frm.A1.DC68.應付沖帳)
        End Get
    End Property
    
    Public ReadOnly Property VF21客戶月份N() As System.Data.Linq.Table(Of frm.A1.DC68.VF21客戶月份N)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF21客戶月份N)
        End Get
    End Property
    
    Public ReadOnly Property VF22客戶月份X() As System.Data.Linq.Table(Of frm.A1.DC68.VF22客戶月份X)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF22客戶月份X)
        End Get
    End Property
    
    Public ReadOnly Property VF23客戶年度N() As System.Data.Linq.Table(Of frm.A1.DC68.VF23客戶年度N)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF23客戶年度N)
        End Get
    End Property
    
    Public ReadOnly Property VF24客戶年度X() As System.Data.Linq.Table(Of frm.A1.DC68.VF24客戶年度X)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF24客戶年度X)
        End Get
    End Property
    
    Public ReadOnly Property VF25分帳月份() As System.Data.Linq.Table(Of frm.A1.DC68.VF25分帳月份)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF25分帳月份)
        End Get
    End Property
    
    Public ReadOnly Property VF26分帳年度() As System.Data.Linq.Table(Of frm.A1.DC68.VF26分帳年度)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF26分帳年度)
        End Get
    End Property
    
    Public ReadOnly Property VG112到貨月結() As System.Data.Linq.Table(Of frm.A1.DC68.VG112到貨月結)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG112到貨月結)
        End Get
    End Property
    
    Public ReadOnly Property VF45待收月結() As System.Data.Linq.Table(Of frm.A1.DC68.VF45待收月結)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF45待收月結)
        End Get
    End Property
    
    Public ReadOnly Property VF42沖銷明細() As System.Data.Linq.Table(Of frm.A1.DC68.VF42沖銷明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF42沖銷明細)
        End Get
    End Property
    
    Public ReadOnly Property VF31應收月份() As System.Data.Linq.Table(Of frm.A1.DC68.VF31應收月份)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF31應收月份)
        End Get
    End Property
    
    Public ReadOnly Property VF33應收年度() As System.Data.Linq.Table(Of frm.A1.DC68.VF33應收年度)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF33應收年度)
        End Get
    End Property
    
    Public ReadOnly Property VF35應收月份併() As System.Data.Linq.Table(Of frm.A1.DC68.VF35應收月份併)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF35應收月份併)
        End Get
    End Property
    
    Public ReadOnly Property VF37應收年度併() As System.Data.Linq.Table(Of frm.A1.DC68.VF37應收年度併)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF37應收年度併)
        End Get
    End Property
    
    Public ReadOnly Property VG35應付月份併() As System.Data.Linq.Table(Of frm.A1.DC68.VG35應付月份併)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG35應付月份併)
        End Get
    End Property
    
    Public ReadOnly Property VG37應付年度併() As System.Data.Linq.Table(Of frm.A1.DC68.VG37應付年度併)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG37應付年度併)
        End Get
    End Property
    
    Public ReadOnly Property D37退款審核() As System.Data.Linq.Table(Of frm.A1.DC68.D37退款審核)
        Get
            Return Me.GetTable(Of frm.A1.DC68.D37退款審核)
        End Get
    End Property
    
    Public ReadOnly Property VF616已退明细() As System.Data.Linq.Table(Of frm.A1.DC68.VF616已退明细)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF616已退明细)
        End Get
    End Property
    
    Public ReadOnly Property VF614退款月份訂單() As System.Data.Linq.Table(Of frm.A1.DC68.VF614退款月份訂單)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF614退款月份訂單)
        End Get
    End Property
    
    Public ReadOnly Property VF615退款年度訂單() As System.Data.Linq.Table(Of frm.A1.DC68.VF615退款年度訂單)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF615退款年度訂單)
        End Get
    End Property
    
    Public ReadOnly Property VF31應收月份TT() As System.Data.Linq.Table(Of frm.A1.DC68.VF31應收月份TT)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF31應收月份TT)
        End Get
    End Property
    
    Public ReadOnly Property VG33應付年度() As System.Data.Linq.Table(Of frm.A1.DC68.VG33應付年度)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG33應付年度)
        End Get
    End Property
    
    Public ReadOnly Property VG31應付月份TT() As System.Data.Linq.Table(Of frm.A1.DC68.VG31應付月份TT)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG31應付月份TT)
        End Get
    End Property
    
    Public ReadOnly Property 付款明細() As System.Data.Linq.Table(Of frm.A1.DC68.付款明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.付款明細)
        End Get
    End Property
    
    Public ReadOnly Property 收款明細() As System.Data.Linq.Table(Of frm.A1.DC68.收款明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.收款明細)
        End Get
    End Property
    
    Public ReadOnly Property VG41付款明細() As System.Data.Linq.Table(Of frm.A1.DC68.VG41付款明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG41付款明細)
        End Get
    End Property
    
    Public ReadOnly Property VF41收款明細() As System.Data.Linq.Table(Of frm.A1.DC68.VF41收款明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF41收款明細)
        End Get
    End Property
    
    Public ReadOnly Property VG31應付月份() As System.Data.Linq.Table(Of frm.A1.DC68.VG31應付月份)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG31應付月份)
        End Get
    End Property
    
    Public ReadOnly Property VG42沖銷明細() As System.Data.Linq.Table(Of frm.A1.DC68.VG42沖銷明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG42沖銷明細)
        End Get
    End Property
    
    Public ReadOnly Property VG111到貨明細() As System.Data.Linq.Table(Of frm.A1.DC68.VG111到貨明細)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG111到貨明細)
        End Get
    End Property
    
    Public ReadOnly Property VF46待收現金() As System.Data.Linq.Table(Of frm.A1.DC68.VF46待收現金)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF46待收現金)
        End Get
    End Property
    
    Public ReadOnly Property VF93月應收付() As System.Data.Linq.Table(Of frm.A1.DC68.VF93月應收付)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF93月應收付)
        End Get
    End Property
    
    Public ReadOnly Property VF93月應收付TT() As System.Data.Linq.Table(Of frm.A1.DC68.VF93月應收付TT)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF93月應收付TT)
        End Get
    End Property
    
    Public ReadOnly Property VF613訂單未退() As System.Data.Linq.Table(Of frm.A1.DC68.VF613訂單未退)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VF613訂單未退)
        End Get
    End Property
    
    Public ReadOnly Property VG46待付現金() As System.Data.Linq.Table(Of frm.A1.DC68.VG46待付現金)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG46待付現金)
        End Get
    End Property
    
    Public ReadOnly Property VG45待付月結() As System.Data.Linq.Table(Of frm.A1.DC68.VG45待付月結)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG45待付月結)
        End Get
    End Property
    
    Public ReadOnly Property VG51未付廠商() As System.Data.Linq.Table(Of frm.A1.DC68.VG51未付廠商)
        Get
            Return Me.GetTable(Of frm.A1.DC68.VG51未付廠商)
        End Get
    End Property
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Acc32.Lsp_未收統計")>  _
    Public Function Lsp_未收統計(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> ByVal 月份 As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of frm.A1.DC68.Lsp_未收統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 月份)
        Return CType(result.ReturnValue,ISingleResult(Of frm.A1.DC68.Lsp_未收統計結果))
    End Function
    
    <Global.System.Data.Linq.Mapping.FunctionAttribute(Name:="Acc32.Lsp_未付統計")>  _
    Public Function Lsp_未付統計(<Global.System.Data.Linq.Mapping.ParameterAttribute(DbType:="SmallDateTime")> ByVal 月份 As System.Nullable(Of Date)) As System.Data.Linq.ISingleResult(Of frm.A1.DC68.Lsp_未付統計結果)
        Dim result As IExecuteResult = Me.ExecuteMethodCall(Me, CType(MethodInfo.GetCurrentMethod,MethodInfo), 月份)
        Return CType(result.ReturnValue,ISingleResult(Of frm.A1.DC68.Lsp_未付統計結果))
    End Function
End Class

Namespace DC68
    
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="Acc32.應收沖帳")>  _
    Partial Public Class 應收沖帳
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        
        Private _序號 As Integer
        
        Private _收款序號 As Integer
        
        Private _目標月份 As String
        
        Private _D42序號 As Integer
        
        Private _金額 As Decimal
        
        Private _折讓 As Decimal
        
        Private _折讓原因 As String
        
        Private _備註 As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
        Public Property 序號() As Integer
            Get
                Return Me._序號
            End Get
            Set
                If ((Me._序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._序號 = value
                    Me.SendPropertyChanged("序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_收款序號", DbType:="Int NOT NULL")>  _
        Public Property 收款序號() As Integer
            Get
                Return Me._收款序號
            End Get
            Set
                If ((Me._收款序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._收款序號 = value
                    Me.SendPropertyChanged("收款序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_目標月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
        Public Property 目標月份() As String
            Get
                Return Me._目標月份
            End Get
            Set
                If (String.Equals(Me._目標月份, value) = false) Then
                    Me.SendPropertyChanging
                    Me._目標月份 = value
                    Me.SendPropertyChanged("目標月份")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D42序號", DbType:="Int NOT NULL")>  _
        Public Property D42序號() As Integer
            Get
                Return Me._D42序號
            End Get
            Set
                If ((Me._D42序號 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._D42序號 = value
                    Me.SendPropertyChanged("D42序號")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>  _
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set
                If ((Me._金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓", DbType:="Money NOT NULL")>  _
        Public Property 折讓() As Decimal
            Get
                Return Me._折讓
            End Get
            Set
                If ((Me._折讓 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._折讓 = value
                    Me.SendPropertyChanged("折讓")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折讓原因", DbType:="NVarChar(12)")>  _
        Public Property 折讓原因() As String
            Get
                Return Me._折讓原因
            End Get
            Set
                If (String.Equals(Me._折讓原因, value) = false) Then
                    Me.SendPropertyChanging
                    Me._折讓原因 = value
                    Me.SendPropertyChanged("折讓原因")
                End If
            End Set
        End Property
        
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(100)")>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If (String.Equals(Me._備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property
        
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Overridable Sub SendPropertyChanging()
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub
        
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
