Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Linq.Expressions
Imports System.Data.Linq.Mapping
Imports System.ComponentModel


Namespace A3訂單
<Table(Name:="dbo.VCE工單製作出貨")> _
Public Class VCE工單製作出貨

#Region "屬性"
    Private _O2序號 As Integer
    Private _出貨日期 As Date?
    Private _出貨數量 As Decimal?
    Private _工單編號 As String
    Private _組 As Integer
    Private _產品編號 As String
    Private _型別 As String
    Private _單價 As Decimal
    Private _長mm As Decimal
    Private _寬mm As Decimal
    Private _高mm As Decimal
    Private _訂單數量 As Integer
    Private _預交日期 As Date?
    Private _訂單號碼 As String
    Private _客戶代號 As String
    Private _客戶簡稱 As String
    Private _製程名稱 As String
    Private _廠商代號 As String
    Private _廠商簡稱 As String

#End Region

    Public Sub New()
    End Sub
    <Column(Storage:="_O2序號", DbType:="Int NOT NULL")> _
    Public Property O2序號() As Integer
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer)
            If (Me._O2序號 <> value) Then
                Me._O2序號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_出貨日期", DbType:="Date")> _
    Public Property 出貨日期() As Date?
        Get
            Return Me._出貨日期
        End Get
        Set(ByVal value As Date?)
            If (Me._出貨日期.Equals(value) = False) Then
                Me._出貨日期 = value
            End If
        End Set
    End Property

    <Column(Storage:="_出貨數量", DbType:="Decimal(14,4)")> _
    Public Property 出貨數量() As Decimal?
        Get
            Return Me._出貨數量
        End Get
        Set(ByVal value As Decimal?)
            If (Me._出貨數量.Equals(value) = False) Then
                Me._出貨數量 = value
            End If
        End Set
    End Property

    <Column(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 工單編號() As String
        Get
            Return Me._工單編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._工單編號, value) = False) Then
                Me._工單編號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_組", DbType:="Int NOT NULL")> _
    Public Property 組() As Integer
        Get
            Return Me._組
        End Get
        Set(ByVal value As Integer)
            If (Me._組 <> value) Then
                Me._組 = value
            End If
        End Set
    End Property

    <Column(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=False)> _
    Public Property 產品編號() As String
        Get
            Return Me._產品編號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._產品編號, value) = False) Then
                Me._產品編號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_型別", DbType:="NVarChar(30)")> _
    Public Property 型別() As String
        Get
            Return Me._型別
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._型別, value) = False) Then
                Me._型別 = value
            End If
        End Set
    End Property

    <Column(Storage:="_單價", DbType:="Money NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If (Me._單價 <> value) Then
                Me._單價 = value
            End If
        End Set
    End Property

    <Column(Storage:="_長mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 長mm() As Decimal
        Get
            Return Me._長mm
        End Get
        Set(ByVal value As Decimal)
            If (Me._長mm <> value) Then
                Me._長mm = value
            End If
        End Set
    End Property

    <Column(Storage:="_寬mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 寬mm() As Decimal
        Get
            Return Me._寬mm
        End Get
        Set(ByVal value As Decimal)
            If (Me._寬mm <> value) Then
                Me._寬mm = value
            End If
        End Set
    End Property

    <Column(Storage:="_高mm", DbType:="Decimal(9,2) NOT NULL")> _
    Public Property 高mm() As Decimal
        Get
            Return Me._高mm
        End Get
        Set(ByVal value As Decimal)
            If (Me._高mm <> value) Then
                Me._高mm = value
            End If
        End Set
    End Property

    <Column(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
    Public Property 訂單數量() As Integer
        Get
            Return Me._訂單數量
        End Get
        Set(ByVal value As Integer)
            If (Me._訂單數量 <> value) Then
                Me._訂單數量 = value
            End If
        End Set
    End Property

    <Column(Storage:="_預交日期", DbType:="Date")> _
    Public Property 預交日期() As Date?
        Get
            Return Me._預交日期
        End Get
        Set(ByVal value As Date?)
            If (Me._預交日期.Equals(value) = False) Then
                Me._預交日期 = value
            End If
        End Set
    End Property

    <Column(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
    Public Property 訂單號碼() As String
        Get
            Return Me._訂單號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._訂單號碼, value) = False) Then
                Me._訂單號碼 = value
            End If
        End Set
    End Property

    <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶代號, value) = False) Then
                Me._客戶代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._客戶簡稱, value) = False) Then
                Me._客戶簡稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_製程名稱", DbType:="NVarChar(8)")> _
    Public Property 製程名稱() As String
        Get
            Return Me._製程名稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._製程名稱, value) = False) Then
                Me._製程名稱 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
    Public Property 廠商代號() As String
        Get
            Return Me._廠商代號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商代號, value) = False) Then
                Me._廠商代號 = value
            End If
        End Set
    End Property

    <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._廠商簡稱, value) = False) Then
                Me._廠商簡稱 = value
            End If
        End Set
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 出貨S() As String
        Get
            Dim s1 As String = ""
            Dim sa As String = ""
            Dim sb As String = ""

            If Me._出貨日期.HasValue AndAlso Me._出貨數量.HasValue Then
                sa = Me._出貨日期.Value.ToString("MM/dd")
                sb = Microsoft.VisualBasic.Right(Me._出貨數量.Value.ToString("#0.####"), 6)
                s1 = sa & sb
            End If

            Return s1
        End Get
    End Property
    <Bindable(True)> _
    Public ReadOnly Property 工單S() As String
        Get
            Dim s1 As String
            Dim s月 As String = Me._工單編號.Substring(2, 2)
            Dim s日 As String = Me._工單編號.Substring(6, 4)
            s1 = s月 & "-" & s日
            Return s1
        End Get
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 尺寸S() As String
        Get
            Dim s1 As String
            Dim sa As String = Me._長mm.ToString("#0.####")
            Dim sb As String = Me._寬mm.ToString("#0.####")
            Dim sc As String = Me._高mm.ToString("#0.####")
            s1 = ""
            If sa > "0" AndAlso sb > "0" AndAlso sc > "0" Then
                s1 = sa + "x" + sb + "x" + sc
            ElseIf sa > "0" AndAlso sb > "0" Then
                s1 = sa + "x" + sb
            Else
                s1 = ""
            End If
            Return s1
        End Get
    End Property

    <Bindable(True)> _
    Public ReadOnly Property 預交S() As String
        Get
            Dim s1 As String = ""
            Dim sa As String = ""
            Dim sb As String = ""

            If Me._預交日期.HasValue AndAlso Me._訂單數量 <> 0 Then
                sa = Me._預交日期.Value.ToString("MM/dd")
                sb = Microsoft.VisualBasic.Right(Me._訂單數量.ToString("#0.####"), 6)
                s1 = sa + " " + sb
            End If

            Return s1
        End Get
    End Property
    <Bindable(True)> _
    Public ReadOnly Property 印刷S() As String
        Get
            Dim s1 As String
            Dim sa As String = Vic.VFunction.IsNull(Me._廠商簡稱, "")
            s1 = Microsoft.VisualBasic.Left(sa, 1)
            Return s1
        End Get
    End Property

End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.S2出貨明細")> _
Public Class S2出貨明細
	Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
	
    Private _序 As Integer
    Private _出貨單號 As System.Nullable(Of Integer)
    Private _順序 As System.Nullable(Of Integer)
    Private _O2序號 As System.Nullable(Of Integer)
    Private _MS3序號 As System.Nullable(Of Integer)
    Private _數量 As Decimal
    Private _金額 As Decimal
    Private _理貨人員 As System.Nullable(Of Integer)
    Private _理貨時間 As System.Nullable(Of Date)
    Private _備註 As String
    Private _計價數量 As Decimal
    Private _出庫序號 As Integer
    Private _件數 As Integer
    Private _發票號碼 As String
    Private _貨號 As String
    Private _公斤 As Decimal
    Private _O3金額 As Decimal
    Private _材數 As Decimal
    Private _計價單價 As Decimal

    Private _v出貨單 As EntityRef(Of S1出貨單)
    Private _v訂單明細v As EntityRef(Of VO訂單明細)

    Public Event PropertyChanging As PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
		Me._v出貨單 = CType(Nothing, EntityRef(Of S1出貨單))
		Me._v訂單明細v = CType(Nothing, EntityRef(Of VO訂單明細))
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._序 = value
                Me.SendPropertyChanged("序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int")> _
    Public Property 出貨單號() As System.Nullable(Of Integer)
        Get
            Return Me._出貨單號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._出貨單號.Equals(value)=False Then
                If Me._v出貨單.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._出貨單號 = value
                Me.SendPropertyChanged("出貨單號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")> _
    Public Property 順序() As System.Nullable(Of Integer)
        Get
            Return Me._順序
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._順序.Equals( value) =False Then
                Me.SendPropertyChanging
                Me._順序 = value
                Me.SendPropertyChanged("順序")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")> _
    Public Property O2序號() As System.Nullable(Of Integer)
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._O2序號.Equals(value)=False Then
                If Me._v訂單明細v.HasLoadedOrAssignedValue Then
                    Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException
                End If
                Me.SendPropertyChanging
                Me._O2序號 = value
                Me.SendPropertyChanged("O2序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS3序號", DbType:="Int")> _
    Public Property MS3序號() As System.Nullable(Of Integer)
        Get
            Return Me._MS3序號
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._MS3序號.Equals( value)=false Then
                Me.SendPropertyChanging
                Me._MS3序號 = value
                Me.SendPropertyChanged("MS3序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 數量() As Decimal
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._數量 = value
                Me.SendPropertyChanged("數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._金額 = value
                Me.SendPropertyChanged("金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨人員", DbType:="Int")> _
    Public Property 理貨人員() As System.Nullable(Of Integer)
        Get
            Return Me._理貨人員
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If Me._理貨人員.Equals( value)=False Then
                Me.SendPropertyChanging
                Me._理貨人員 = value
                Me.SendPropertyChanged("理貨人員")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨時間", DbType:="SmallDateTime")> _
    Public Property 理貨時間() As System.Nullable(Of Date)
        Get
            Return Me._理貨時間
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If Me._理貨時間.Equals(value)= false Then
                Me.SendPropertyChanging
                Me._理貨時間 = value
                Me.SendPropertyChanged("理貨時間")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")> _
    Public Property 備註() As String
        Get
            Return Me._備註
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._備註, value) = false) Then
                Me.SendPropertyChanging
                Me._備註 = value
                Me.SendPropertyChanged("備註")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 計價數量() As Decimal
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._計價數量 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價數量 = value
                Me.SendPropertyChanged("計價數量")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫序號", DbType:="Int NOT NULL")> _
    Public Property 出庫序號() As Integer
        Get
            Return Me._出庫序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._出庫序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._出庫序號 = value
                Me.SendPropertyChanged("出庫序號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")> _
    Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set(ByVal value As Integer)
            If ((Me._件數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")> _
    Public Property 發票號碼() As String
        Get
            Return Me._發票號碼
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._發票號碼, value) = false) Then
                Me.SendPropertyChanging
                Me._發票號碼 = value
                Me.SendPropertyChanged("發票號碼")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)")> _
    Public Property 貨號() As String
        Get
            Return Me._貨號
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._貨號, value) = false) Then
                Me.SendPropertyChanging
                Me._貨號 = value
                Me.SendPropertyChanged("貨號")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公斤", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 公斤() As Decimal
        Get
            Return Me._公斤
        End Get
        Set(ByVal value As Decimal)
            If ((Me._公斤 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._公斤 = value
                Me.SendPropertyChanged("公斤")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3金額", DbType:="Money NOT NULL")> _
    Public Property O3金額() As Decimal
        Get
            Return Me._O3金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._O3金額 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._O3金額 = value
                Me.SendPropertyChanged("O3金額")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材數", DbType:="Money NOT NULL")> _
    Public Property 材數() As Decimal
        Get
            Return Me._材數
        End Get
        Set(ByVal value As Decimal)
            If ((Me._材數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._材數 = value
                Me.SendPropertyChanged("材數")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價單價", DbType:="Money NOT NULL")> _
    Public Property 計價單價() As Decimal
        Get
            Return Me._計價單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._計價單價 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._計價單價 = value
                Me.SendPropertyChanged("計價單價")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="S1出貨單_S2出貨明細", Storage:="_v出貨單", ThisKey:="出貨單號", OtherKey:="出貨單號", IsForeignKey:=true, DeleteRule:="CASCADE")> _
    Public Property v出貨單() As S1出貨單
        Get
            Return Me._v出貨單.Entity
        End Get
        Set(ByVal value As S1出貨單)
            Dim previousValue As S1出貨單 = Me._v出貨單.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v出貨單.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._v出貨單.Entity = Nothing
                    previousValue.db出貨明細.Remove(Me)
                End If
                Me._v出貨單.Entity = value
                If (value Is Nothing) Then
                    Me._出貨單號 = CType(Nothing,System.Nullable(Of Integer))
                Else
                    value.db出貨明細.Add(Me)
                    Me._出貨單號 = value.出貨單號
                End If
                Me.SendPropertyChanged("v出貨單")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VO訂單明細_S2出貨明細", Storage:="_v訂單明細v", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=true)> _
    Public Property vVO訂單明細() As VO訂單明細
        Get
            Return Me._v訂單明細v.Entity
        End Get
        Set(ByVal value As VO訂單明細)
            Dim previousValue As VO訂單明細 = Me._v訂單明細v.Entity
            If ((Object.Equals(previousValue, value) = false)  _
                        OrElse (Me._v訂單明細v.HasLoadedOrAssignedValue = false)) Then
                Me.SendPropertyChanging
                If ((previousValue Is Nothing)  _
                            = false) Then
                    Me._v訂單明細v.Entity = Nothing
                    previousValue.dbS2出貨明細.Remove(Me)
                End If
                Me._v訂單明細v.Entity = value
                If (value Is Nothing) Then
                    Me._O2序號 = CType(Nothing,System.Nullable(Of Integer))
                Else
                    value.dbS2出貨明細.Add(Me)
                    Me._O2序號 = value.O2序號
                End If
                Me.SendPropertyChanged("vVO訂單明細")
            End If
        End Set
    End Property
#Region "INotifyPropertyChanging, INotifyPropertyChanged 實作"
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
#End Region	

End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VS2出貨另計L")> _
Public Class VS2出貨另計L
	
    Private _序 As Integer
    Private _O2序號 As Integer?
    Private _O3金額 As Decimal?


    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=AutoSync.Always, DbType:="Int NOT NULL IDENTITY", IsDbGenerated:=true)> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value)  _
                        = false) Then
                Me._序 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")> _
    Public Property O2序號() As Integer?
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer?)
            If (Me._O2序號.Equals(value) = false) Then
                Me._O2序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3金額", DbType:="Money")> _
    Public Property O3金額() As Decimal?
        Get
            Return Me._O3金額
        End Get
        Set(ByVal value As Decimal?)
            If (Me._O3金額.Equals(value) = false) Then
                Me._O3金額 = value
            End If
        End Set
    End Property

End Class

<Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VS2出貨另計明細L")> _
Public Class VS2出貨另計明細L
	
    Private _序 As Integer
    Private _S2序號 As Integer
    Private _O2序號 As Integer?
    Private _大圖另計 As Byte?
    Private _項目 As String
    Private _摘要 As String
    Private _尺寸 As String
    Private _單價 As Decimal
    Private _數量 As Integer
    Private _單位 As String
    Private _金額 As Decimal
    Private _攤提 As Boolean
    Private _計價數量 As Decimal
    Private _出貨順序 As Long?

    Public Sub New()
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL")> _
    Public Property 序() As Integer
        Get
            Return Me._序
        End Get
        Set(ByVal value As Integer)
            If ((Me._序 = value)  _
                        = false) Then
                Me._序 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_S2序號", DbType:="Int NOT NULL")> _
    Public Property S2序號() As Integer
        Get
            Return Me._S2序號
        End Get
        Set(ByVal value As Integer)
            If ((Me._S2序號 = value)  _
                        = false) Then
                Me._S2序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")> _
    Public Property O2序號() As Integer?
        Get
            Return Me._O2序號
        End Get
        Set(ByVal value As Integer?)
            If (Me._O2序號.Equals(value) = false) Then
                Me._O2序號 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_大圖另計", DbType:="TinyInt")> _
    Public Property 大圖另計() As Byte?
        Get
            Return Me._大圖另計
        End Get
        Set(ByVal value As Byte?)
            If (Me._大圖另計.Equals(value) = false) Then
                Me._大圖另計 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(50)")> _
    Public Property 項目() As String
        Get
            Return Me._項目
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._項目, value) = false) Then
                Me._項目 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(50)")> _
    Public Property 摘要() As String
        Get
            Return Me._摘要
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._摘要, value) = false) Then
                Me._摘要 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_尺寸", DbType:="NVarChar(18)")> _
    Public Property 尺寸() As String
        Get
            Return Me._尺寸
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._尺寸, value) = false) Then
                Me._尺寸 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
    Public Property 單價() As Decimal
        Get
            Return Me._單價
        End Get
        Set(ByVal value As Decimal)
            If ((Me._單價 = value)  _
                        = false) Then
                Me._單價 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Int NOT NULL")> _
    Public Property 數量() As Integer
        Get
            Return Me._數量
        End Get
        Set(ByVal value As Integer)
            If ((Me._數量 = value)  _
                        = false) Then
                Me._數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
    Public Property 單位() As String
        Get
            Return Me._單位
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._單位, value) = false) Then
                Me._單位 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")> _
    Public Property 金額() As Decimal
        Get
            Return Me._金額
        End Get
        Set(ByVal value As Decimal)
            If ((Me._金額 = value)  _
                        = false) Then
                Me._金額 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_攤提", DbType:="Bit NOT NULL")> _
    Public Property 攤提() As Boolean
        Get
            Return Me._攤提
        End Get
        Set(ByVal value As Boolean)
            If ((Me._攤提 = value)  _
                        = false) Then
                Me._攤提 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")> _
    Public Property 計價數量() As Decimal
        Get
            Return Me._計價數量
        End Get
        Set(ByVal value As Decimal)
            If ((Me._計價數量 = value)  _
                        = false) Then
                Me._計價數量 = value
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨順序", DbType:="BigInt")> _
    Public Property 出貨順序() As Long?
        Get
            Return Me._出貨順序
        End Get
        Set(ByVal value As Long?)
            If (Me._出貨順序.Equals(value) = false) Then
                Me._出貨順序 = value
            End If
        End Set
    End Property

End Class
End Namespace
