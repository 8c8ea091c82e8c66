Option Strict Off
Option Explicit On

Namespace DC26
    <global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.B9C工單明細")> _
    Public Class B9C工單明細
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        Private _序號 As Integer

        Private _工單編號 As String

        Private _開立時間 As Date

        Private _製程順序 As Integer

        Private _製程大綱 As Byte

        Private _製程名稱 As String

        Private _發包方式 As Byte

        Private _折數依據 As Byte

        Private _進度管理 As Boolean

        Private _項目順序 As System.Nullable(Of Integer)

        Private _項目 As String

        Private _計價公式 As Byte

        Private _摘要 As String

        Private _數量 As String

        Private _廠商代號 As String

        Private _營業稅別 As Byte

        Private _營業稅率 As Decimal

        Private _完成日期 As System.Nullable(Of Date)

        Private _完成數量 As Integer

        Private _應付月份 As String

        Private _成本單價1 As Decimal

        Private _成本金額1 As Decimal

        Private _成本單價2 As Decimal

        Private _成本金額2 As Decimal

        Private _成本單價3 As Decimal

        Private _成本金額3 As Decimal

        Private _參考單價 As Decimal

        Private _參考金額 As Decimal

        Private _實際單價 As Decimal

        Private _實際金額 As Decimal

        Private _請款備註 As String

        Private _付款備註 As String

        Private _工作說明 As String

        Private _進度 As Byte

        Private _狀態 As Integer

        Private _成本單價 As Decimal

        Private _成本金額 As Decimal

        Private _簽核人員 As Integer

        Private _簽核時間 As System.Nullable(Of Date)

        Private _報價姓名 As String

        Private _採購人員 As Integer

        Private _已對 As Boolean

        Private _指送 As String

        Private _採購日期 As System.Nullable(Of Date)

        Private _db工單一般明細 As System.Data.Linq.EntityRef(Of B1C工單一般明細)

        Private _db工單面積明細 As System.Data.Linq.EntityRef(Of B2C工單面積明細)

        Private _db工單紙張明細 As System.Data.Linq.EntityRef(Of B3C工單紙張明細)

        Private _db工單印刷明細 As System.Data.Linq.EntityRef(Of B4C工單印刷明細)

        Private _db工單裝訂明細 As System.Data.Linq.EntityRef(Of B5C工單裝訂明細)

        Private _v工單編號 As System.Data.Linq.EntityRef(Of B0C工單編號)

        Public Sub New()
            MyBase.New()
            Me._db工單一般明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B1C工單一般明細))
            Me._db工單面積明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B2C工單面積明細))
            Me._db工單紙張明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B3C工單紙張明細))
            Me._db工單印刷明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B4C工單印刷明細))
            Me._db工單裝訂明細 = CType(Nothing, System.Data.Linq.EntityRef(Of B5C工單裝訂明細))
            Me._v工單編號 = CType(Nothing, System.Data.Linq.EntityRef(Of B0C工單編號))
        End Sub

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序號", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=true, IsDbGenerated:=true)>  _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=false)>  _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set
                If (String.Equals(Me._工單編號, value) = false) Then
                    If Me._v工單編號.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_開立時間", DbType:="SmallDateTime NOT NULL")>  _
        Public Property 開立時間() As Date
            Get
                Return Me._開立時間
            End Get
            Set
                If ((Me._開立時間 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._開立時間 = value
                    Me.SendPropertyChanged("開立時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程順序", DbType:="Int NOT NULL")>  _
        Public Property 製程順序() As Integer
            Get
                Return Me._製程順序
            End Get
            Set
                If ((Me._製程順序 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程順序 = value
                    Me.SendPropertyChanged("製程順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程大綱", DbType:="TinyInt NOT NULL")>  _
        Public Property 製程大綱() As Byte
            Get
                Return Me._製程大綱
            End Get
            Set
                If ((Me._製程大綱 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._製程大綱 = value
                    Me.SendPropertyChanged("製程大綱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=false)>  _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set
                If (String.Equals(Me._製程名稱, value) = false) Then
                    Me.SendPropertyChanging
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發包方式", DbType:="TinyInt NOT NULL")>  _
        Public Property 發包方式() As Byte
            Get
                Return Me._發包方式
            End Get
            Set
                If ((Me._發包方式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._發包方式 = value
                    Me.SendPropertyChanged("發包方式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_折數依據", DbType:="TinyInt NOT NULL")>  _
        Public Property 折數依據() As Byte
            Get
                Return Me._折數依據
            End Get
            Set
                If ((Me._折數依據 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._折數依據 = value
                    Me.SendPropertyChanged("折數依據")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度管理", DbType:="Bit NOT NULL")>  _
        Public Property 進度管理() As Boolean
            Get
                Return Me._進度管理
            End Get
            Set
                If ((Me._進度管理 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度管理 = value
                    Me.SendPropertyChanged("進度管理")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目順序", DbType:="Int")>  _
        Public Property 項目順序() As System.Nullable(Of Integer)
            Get
                Return Me._項目順序
            End Get
            Set
                If (Me._項目順序.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目順序 = value
                    Me.SendPropertyChanged("項目順序")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")>  _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set
                If (String.Equals(Me._項目, value) = false) Then
                    Me.SendPropertyChanging
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價公式", DbType:="TinyInt NOT NULL")>  _
        Public Property 計價公式() As Byte
            Get
                Return Me._計價公式
            End Get
            Set
                If ((Me._計價公式 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._計價公式 = value
                    Me.SendPropertyChanged("計價公式")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")>  _
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set
                If (String.Equals(Me._摘要, value) = false) Then
                    Me.SendPropertyChanging
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")>  _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set
                If (String.Equals(Me._數量, value) = false) Then
                    Me.SendPropertyChanging
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")>  _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set
                If (String.Equals(Me._廠商代號, value) = false) Then
                    Me.SendPropertyChanging
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅別", DbType:="TinyInt NOT NULL")>  _
        Public Property 營業稅別() As Byte
            Get
                Return Me._營業稅別
            End Get
            Set
                If ((Me._營業稅別 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅別 = value
                    Me.SendPropertyChanged("營業稅別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_營業稅率", DbType:="Decimal(5,2) NOT NULL")>  _
        Public Property 營業稅率() As Decimal
            Get
                Return Me._營業稅率
            End Get
            Set
                If ((Me._營業稅率 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._營業稅率 = value
                    Me.SendPropertyChanged("營業稅率")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成日期", DbType:="SmallDateTime")>  _
        Public Property 完成日期() As System.Nullable(Of Date)
            Get
                Return Me._完成日期
            End Get
            Set
                If (Me._完成日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._完成日期 = value
                    Me.SendPropertyChanged("完成日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL")>  _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set
                If ((Me._完成數量 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4)")>  _
        Public Property 應付月份() As String
            Get
                Return Me._應付月份
            End Get
            Set
                If (String.Equals(Me._應付月份, value) = false) Then
                    Me.SendPropertyChanging
                    Me._應付月份 = value
                    Me.SendPropertyChanged("應付月份")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價1", DbType:="SmallMoney NOT NULL")>  _
        Public Property 成本單價1() As Decimal
            Get
                Return Me._成本單價1
            End Get
            Set
                If ((Me._成本單價1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價1 = value
                    Me.SendPropertyChanged("成本單價1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額1", DbType:="Money NOT NULL")>  _
        Public Property 成本金額1() As Decimal
            Get
                Return Me._成本金額1
            End Get
            Set
                If ((Me._成本金額1 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額1 = value
                    Me.SendPropertyChanged("成本金額1")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價2", DbType:="SmallMoney NOT NULL")>  _
        Public Property 成本單價2() As Decimal
            Get
                Return Me._成本單價2
            End Get
            Set
                If ((Me._成本單價2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價2 = value
                    Me.SendPropertyChanged("成本單價2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額2", DbType:="Money NOT NULL")>  _
        Public Property 成本金額2() As Decimal
            Get
                Return Me._成本金額2
            End Get
            Set
                If ((Me._成本金額2 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額2 = value
                    Me.SendPropertyChanged("成本金額2")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價3", DbType:="SmallMoney NOT NULL")>  _
        Public Property 成本單價3() As Decimal
            Get
                Return Me._成本單價3
            End Get
            Set
                If ((Me._成本單價3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價3 = value
                    Me.SendPropertyChanged("成本單價3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額3", DbType:="Money NOT NULL")>  _
        Public Property 成本金額3() As Decimal
            Get
                Return Me._成本金額3
            End Get
            Set
                If ((Me._成本金額3 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額3 = value
                    Me.SendPropertyChanged("成本金額3")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考單價", DbType:="SmallMoney NOT NULL")>  _
        Public Property 參考單價() As Decimal
            Get
                Return Me._參考單價
            End Get
            Set
                If ((Me._參考單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._參考單價 = value
                    Me.SendPropertyChanged("參考單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_參考金額", DbType:="Money NOT NULL")>  _
        Public Property 參考金額() As Decimal
            Get
                Return Me._參考金額
            End Get
            Set
                If ((Me._參考金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._參考金額 = value
                    Me.SendPropertyChanged("參考金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際單價", DbType:="SmallMoney NOT NULL")>  _
        Public Property 實際單價() As Decimal
            Get
                Return Me._實際單價
            End Get
            Set
                If ((Me._實際單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._實際單價 = value
                    Me.SendPropertyChanged("實際單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_實際金額", DbType:="Money NOT NULL")>  _
        Public Property 實際金額() As Decimal
            Get
                Return Me._實際金額
            End Get
            Set
                If ((Me._實際金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._實際金額 = value
                    Me.SendPropertyChanged("實際金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_請款備註", DbType:="NVarChar(100)")>  _
        Public Property 請款備註() As String
            Get
                Return Me._請款備註
            End Get
            Set
                If (String.Equals(Me._請款備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._請款備註 = value
                    Me.SendPropertyChanged("請款備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付款備註", DbType:="NVarChar(100)")>  _
        Public Property 付款備註() As String
            Get
                Return Me._付款備註
            End Get
            Set
                If (String.Equals(Me._付款備註, value) = false) Then
                    Me.SendPropertyChanging
                    Me._付款備註 = value
                    Me.SendPropertyChanged("付款備註")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工作說明", DbType:="NVarChar(100)")>  _
        Public Property 工作說明() As String
            Get
                Return Me._工作說明
            End Get
            Set
                If (String.Equals(Me._工作說明, value) = false) Then
                    Me.SendPropertyChanging
                    Me._工作說明 = value
                    Me.SendPropertyChanged("工作說明")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")>  _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set
                If ((Me._進度 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")>  _
        Public Property 狀態() As Integer
            Get
                Return Me._狀態
            End Get
            Set
                If ((Me._狀態 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本單價", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="SmallMoney NOT NULL", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本單價() As Decimal
            Get
                Return Me._成本單價
            End Get
            Set
                If ((Me._成本單價 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_成本金額", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.Always, DbType:="Money NOT NULL", IsDbGenerated:=true, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 成本金額() As Decimal
            Get
                Return Me._成本金額
            End Get
            Set
                If ((Me._成本金額 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._成本金額 = value
                    Me.SendPropertyChanged("成本金額")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核人員", DbType:="Int NOT NULL")>  _
        Public Property 簽核人員() As Integer
            Get
                Return Me._簽核人員
            End Get
            Set
                If ((Me._簽核人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._簽核人員 = value
                    Me.SendPropertyChanged("簽核人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核時間", DbType:="SmallDateTime")>  _
        Public Property 簽核時間() As System.Nullable(Of Date)
            Get
                Return Me._簽核時間
            End Get
            Set
                If (Me._簽核時間.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._簽核時間 = value
                    Me.SendPropertyChanged("簽核時間")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_報價姓名", DbType:="NVarChar(14)")>  _
        Public Property 報價姓名() As String
            Get
                Return Me._報價姓名
            End Get
            Set
                If (String.Equals(Me._報價姓名, value) = false) Then
                    Me.SendPropertyChanging
                    Me._報價姓名 = value
                    Me.SendPropertyChanged("報價姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購人員", DbType:="Int NOT NULL")>  _
        Public Property 採購人員() As Integer
            Get
                Return Me._採購人員
            End Get
            Set
                If ((Me._採購人員 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._採購人員 = value
                    Me.SendPropertyChanged("採購人員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已對", DbType:="Bit NOT NULL")>  _
        Public Property 已對() As Boolean
            Get
                Return Me._已對
            End Get
            Set
                If ((Me._已對 = value)  _
                            = false) Then
                    Me.SendPropertyChanging
                    Me._已對 = value
                    Me.SendPropertyChanged("已對")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_指送", DbType:="NVarChar(30)")>  _
        Public Property 指送() As String
            Get
                Return Me._指送
            End Get
            Set
                If (String.Equals(Me._指送, value) = false) Then
                    Me.SendPropertyChanging
                    Me._指送 = value
                    Me.SendPropertyChanged("指送")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_採購日期", DbType:="Date")>  _
        Public Property 採購日期() As System.Nullable(Of Date)
            Get
                Return Me._採購日期
            End Get
            Set
                If (Me._採購日期.Equals(value) = false) Then
                    Me.SendPropertyChanging
                    Me._採購日期 = value
                    Me.SendPropertyChanged("採購日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B1C工單一般明細", Storage:="_db工單一般明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單一般明細() As B1C工單一般明細
            Get
                Return Me._db工單一般明細.Entity
            End Get
            Set
                Dim previousValue As B1C工單一般明細 = Me._db工單一般明細.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._db工單一般明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._db工單一般明細.Entity = Nothing
                        previousValue.v工單明細 = Nothing
                    End If
                    Me._db工單一般明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v工單明細 = Me
                    End If
                    Me.SendPropertyChanged("db工單一般明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B2C工單面積明細", Storage:="_db工單面積明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單面積明細() As B2C工單面積明細
            Get
                Return Me._db工單面積明細.Entity
            End Get
            Set
                Dim previousValue As B2C工單面積明細 = Me._db工單面積明細.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._db工單面積明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._db工單面積明細.Entity = Nothing
                        previousValue.v工單明細 = Nothing
                    End If
                    Me._db工單面積明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v工單明細 = Me
                    End If
                    Me.SendPropertyChanged("db工單面積明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B3C工單紙張明細", Storage:="_db工單紙張明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單紙張明細() As B3C工單紙張明細
            Get
                Return Me._db工單紙張明細.Entity
            End Get
            Set
                Dim previousValue As B3C工單紙張明細 = Me._db工單紙張明細.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._db工單紙張明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._db工單紙張明細.Entity = Nothing
                        previousValue.v工單明細 = Nothing
                    End If
                    Me._db工單紙張明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v工單明細 = Me
                    End If
                    Me.SendPropertyChanged("db工單紙張明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B4C工單印刷明細", Storage:="_db工單印刷明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單印刷明細() As B4C工單印刷明細
            Get
                Return Me._db工單印刷明細.Entity
            End Get
            Set
                Dim previousValue As B4C工單印刷明細 = Me._db工單印刷明細.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._db工單印刷明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._db工單印刷明細.Entity = Nothing
                        previousValue.v工單明細 = Nothing
                    End If
                    Me._db工單印刷明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v工單明細 = Me
                    End If
                    Me.SendPropertyChanged("db工單印刷明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B9C工單明細_B5C工單裝訂明細", Storage:="_db工單裝訂明細", ThisKey:="序號", OtherKey:="B9C序號", IsUnique:=true, IsForeignKey:=false)>  _
        Public Property db工單裝訂明細() As B5C工單裝訂明細
            Get
                Return Me._db工單裝訂明細.Entity
            End Get
            Set
                Dim previousValue As B5C工單裝訂明細 = Me._db工單裝訂明細.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._db工單裝訂明細.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._db工單裝訂明細.Entity = Nothing
                        previousValue.v工單明細 = Nothing
                    End If
                    Me._db工單裝訂明細.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.v工單明細 = Me
                    End If
                    Me.SendPropertyChanged("db工單裝訂明細")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="B0C工單編號_B9C工單明細", Storage:="_v工單編號", ThisKey:="工單編號", OtherKey:="工單編號", IsForeignKey:=true)>  _
        Public Property v工單編號() As B0C工單編號
            Get
                Return Me._v工單編號.Entity
            End Get
            Set
                Dim previousValue As B0C工單編號 = Me._v工單編號.Entity
                If ((Object.Equals(previousValue, value) = false)  _
                            OrElse (Me._v工單編號.HasLoadedOrAssignedValue = false)) Then
                    Me.SendPropertyChanging
                    If (Not (previousValue) Is Nothing) Then
                        Me._v工單編號.Entity = Nothing
                        previousValue.db工單明細.Remove(Me)
                    End If
                    Me._v工單編號.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db工單明細.Add(Me)
                        Me._工單編號 = value.工單編號
                    Else
                        Me._工單編號 = Nothing
                    End If
                    Me.SendPropertyChanged("v工單編號")
                End If
            End Set
        End Property

        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Overridable Sub SendPropertyChanging()
            If ((Not (Me.PropertyChangingEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanging(Me, B9C工單明細.emptyChangingEventArgs)
            End If
        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If ((Not (Me.PropertyChangedEvent) Is Nothing) _
                        = true) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
