' Maps each row of East.D13配方V to a LINQ to SQL entity and adds computed, unmapped properties for
' data binding. Every mapped property keeps its value in a private field that LINQ to SQL fills
' directly through the Column Storage setting. Its public setter raises PropertyChanging before
' the assignment and PropertyChanged after it, and only when the value really differs, so a
' DataContext can record the old state and bound controls can refresh. The computed properties in
' the second region read those same fields on every get. They parse comma lists and "a/b" fraction
' strings, turn the type code into EI_配件型別, and pass codes to the Gra_東莞, Data_東莞 and Data_Module
' helpers for images and display text. Option Strict Off lets those getters rely on implicit
' conversions such as Byte to enum and Double to Decimal.
Option Strict Off
Imports System.ComponentModel
Imports System.Data.Linq.Mapping
Imports Vic

Namespace DC63
    <Table(Name:="East.D13配方V")> _
    Partial Public Class D13配方V
        Implements System.ComponentModel.INotifyPropertyChanging
        Implements System.ComponentModel.INotifyPropertyChanged


#Region "項目"
        ''' <summary>
        ''' Backing field for the primary key; LINQ to SQL writes it directly when it loads a row,
        ''' so loading raises no change events.
        ''' </summary>
        Private _D13序號 As Integer
        ''' <summary>
        ''' IsPrimaryKey makes this the identity LINQ to SQL uses for tracking and for UPDATE/DELETE
        ''' statements, so changing it on an attached entity changes which row the object stands
        ''' for.
        ''' </summary>
        <Column(Storage:="_D13序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D13序號() As Integer
            Get
                Return Me._D13序號
            End Get
            Set(ByVal value As Integer)
                ' Assigning the value already held is a no-op, with no events, so re-binding the
                ' same number never marks the entity dirty; for example, setting 5 over 5 skips
                ' all three steps below.
                If ((Me._D13序號 = value) _
                            = False) Then
                    ' Raised before the field changes so a tracking DataContext can snapshot the
                    ' original values while they still hold the old key.
                    Me.SendPropertyChanging()
                    Me._D13序號 = value
                    ' The name passed here must match the property name exactly, or bound controls
                    ' listening for that name will not refresh.
                    Me.SendPropertyChanged("D13序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Plain Int NOT NULL column; a new entity starts at 0, which is what gets inserted if it
        ''' is never set.
        ''' </summary>
        Private _D11序號 As Integer
        <Column(Storage:="_D11序號", DbType:="Int NOT NULL")> _
        Public Property D11序號() As Integer
            Get
                Return Me._D11序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._D11序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D11序號 = value
                    Me.SendPropertyChanged("D11序號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Like the other Integer columns, the setter puts no range check on the value; anything
        ''' that fits in Int32 is accepted.
        ''' </summary>
        Private _工單組別 As Integer
        <Column(Storage:="_工單組別", DbType:="Int NOT NULL")> _
        Public Property 工單組別() As Integer
            Get
                Return Me._工單組別
            End Get
            Set(ByVal value As Integer)
                If ((Me._工單組別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._工單組別 = value
                    Me.SendPropertyChanged("工單組別")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backing field for a NOT NULL VarChar(8) column; it stays Nothing on a new entity until
        ''' assigned.
        ''' </summary>
        Private _客戶代號 As String
        ''' <summary>
        ''' CanBeNull False declares the column non-nullable to LINQ to SQL, but the setter itself
        ''' checks neither Nothing nor the 8-character length; both limits apply only when the row
        ''' reaches the database.
        ''' </summary>
        <Column(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals compares ordinally and treats two Nothing values as
                ' equal, so Nothing to Nothing raises no event, while "ab" to "AB" does.
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NVarChar, unlike the VarChar code above, stores Unicode text; the 12-character limit is
        ''' likewise enforced only by the database.
        ''' </summary>
        Private _客戶簡稱 As String
        <Column(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶簡稱() As String
            Get
                Return Me._客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶簡稱 = value
                    Me.SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL order number, up to 30 characters, with the same ordinal string comparison in
        ''' its setter.
        ''' </summary>
        Private _訂單號碼 As String
        <Column(Storage:="_訂單號碼", DbType:="NVarChar(30) NOT NULL", CanBeNull:=False)> _
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property
        Private _訂單分帳 As Integer
        <Column(Storage:="_訂單分帳", DbType:="Int NOT NULL")> _
        Public Property 訂單分帳() As Integer
            Get
                Return Me._訂單分帳
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單分帳 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單分帳 = value
                    Me.SendPropertyChanged("訂單分帳")
                End If
            End Set
        End Property
        ''' <summary>
        ''' X42序號 and X42序號B are separate columns; the image properties further down read X42序號B,
        ''' not this one.
        ''' </summary>
        Private _X42序號 As Integer
        <Column(Storage:="_X42序號", DbType:="Int NOT NULL")> _
        Public Property X42序號() As Integer
            Get
                Return Me._X42序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號 = value
                    Me.SendPropertyChanged("X42序號")
                End If
            End Set
        End Property
        Private _X42序號B As Integer
        <Column(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
        Public Property X42序號B() As Integer
            Get
                Return Me._X42序號B
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號B = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號B = value
                    Me.SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property
        Private _順序 As Integer
        <Column(Storage:="_順序", DbType:="Int NOT NULL")> _
        Public Property 順序() As Integer
            Get
                Return Me._順序
            End Get
            Set(ByVal value As Integer)
                If ((Me._順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property
        ''' <summary>
        ''' NOT NULL product code; like every string column, the setter raises events only on an
        ''' ordinal difference.
        ''' </summary>
        Private _產品編號 As String
        <Column(Storage:="_產品編號", DbType:="NVarChar(100) NOT NULL", CanBeNull:=False)> _
        Public Property 產品編號() As String
            Get
                Return Me._產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._產品編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._產品編號 = value
                    Me.SendPropertyChanged("產品編號")
                End If
            End Set
        End Property
        Private _配件分類 As String
        ''' <summary>
        ''' Without CanBeNull the column is treated as nullable, so Nothing is a valid value here
        ''' and is written as NULL.
        ''' </summary>
        <Column(Storage:="_配件分類", DbType:="NVarChar(16)")> _
        Public Property 配件分類() As String
            Get
                Return Me._配件分類
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._配件分類, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._配件分類 = value
                    Me.SendPropertyChanged("配件分類")
                End If
            End Set
        End Property
        Private _批號 As String
        <Column(Storage:="_批號", DbType:="NVarChar(30)")> _
        Public Property 批號() As String
            Get
                Return Me._批號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._批號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._批號 = value
                    Me.SendPropertyChanged("批號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Bit NOT NULL maps to Boolean; a new entity starts False.
        ''' </summary>
        Private _多個 As Boolean
        <Column(Storage:="_多個", DbType:="Bit NOT NULL")> _
        Public Property 多個() As Boolean
            Get
                Return Me._多個
            End Get
            Set(ByVal value As Boolean)
                If ((Me._多個 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._多個 = value
                    Me.SendPropertyChanged("多個")
                End If
            End Set
        End Property
        ''' <summary>
        ''' TinyInt maps to Byte, so only 0 to 255 fit; the same raw number is exposed as EI_配件型別
        ''' through 配件型別E.
        ''' </summary>
        Private _配件型別 As Byte
        <Column(Storage:="_配件型別", DbType:="TinyInt NOT NULL")> _
        Public Property 配件型別() As Byte
            Get
                Return Me._配件型別
            End Get
            Set(ByVal value As Byte)
                ' Byte comparison; changing the type code here also changes the results of 配件型別S,
                ' 組裝關聯ID and 製程數, but no change event is raised for those derived names.
                If ((Me._配件型別 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._配件型別 = value
                    Me.SendPropertyChanged("配件型別")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Comma-separated list that 組裝關聯ID parses into integers; its entries must be numeric or
        ''' that getter throws.
        ''' </summary>
        Private _組裝關聯 As String
        <Column(Storage:="_組裝關聯", DbType:="NVarChar(200)")> _
        Public Property 組裝關聯() As String
            Get
                Return Me._組裝關聯
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._組裝關聯, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._組裝關聯 = value
                    Me.SendPropertyChanged("組裝關聯")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Comma-separated list whose non-empty entries 製程數 counts; the entries themselves are
        ''' never parsed.
        ''' </summary>
        Private _對應製程 As String
        <Column(Storage:="_對應製程", DbType:="NVarChar(100)")> _
        Public Property 對應製程() As String
            Get
                Return Me._對應製程
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._對應製程, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應製程 = value
                    Me.SendPropertyChanged("對應製程")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Stored as text so it can hold either a plain number or a fraction such as "3/4"; 對應數量N
        ''' turns it into a Decimal.
        ''' </summary>
        Private _對應數量 As String
        <Column(Storage:="_對應數量", DbType:="VarChar(10)")> _
        Public Property 對應數量() As String
            Get
                Return Me._對應數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._對應數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._對應數量 = value
                    Me.SendPropertyChanged("對應數量")
                End If
            End Set
        End Property
        Private _配件 As Boolean
        <Column(Storage:="_配件", DbType:="Bit NOT NULL")> _
        Public Property 配件() As Boolean
            Get
                Return Me._配件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._配件 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._配件 = value
                    Me.SendPropertyChanged("配件")
                End If
            End Set
        End Property
        Private _廠商代號 As String
        <Column(Storage:="_廠商代號", DbType:="VarChar(8)")> _
        Public Property 廠商代號() As String
            Get
                Return Me._廠商代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商代號 = value
                    Me.SendPropertyChanged("廠商代號")
                End If
            End Set
        End Property
        Private _廠商簡稱 As String
        <Column(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
        Public Property 廠商簡稱() As String
            Get
                Return Me._廠商簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._廠商簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._廠商簡稱 = value
                    Me.SendPropertyChanged("廠商簡稱")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Real maps to Single, and the setter compares exactly, so 1.1 and a computed 1.0999999
        ''' count as different; because NaN never equals itself, assigning NaN raises events every
        ''' time.
        ''' </summary>
        Private _成本單價 As Single
        <Column(Storage:="_成本單價", DbType:="Real NOT NULL")> _
        Public Property 成本單價() As Single
            Get
                Return Me._成本單價
            End Get
            Set(ByVal value As Single)
                If ((Me._成本單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._成本單價 = value
                    Me.SendPropertyChanged("成本單價")
                End If
            End Set
        End Property
        Private _檢驗方式 As String
        <Column(Storage:="_檢驗方式", DbType:="NVarChar(20)")> _
        Public Property 檢驗方式() As String
            Get
                Return Me._檢驗方式
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._檢驗方式, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._檢驗方式 = value
                    Me.SendPropertyChanged("檢驗方式")
                End If
            End Set
        End Property
        Private _送貨樓層 As String
        <Column(Storage:="_送貨樓層", DbType:="NVarChar(20)")> _
        Public Property 送貨樓層() As String
            Get
                Return Me._送貨樓層
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨樓層, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨樓層 = value
                    Me.SendPropertyChanged("送貨樓層")
                End If
            End Set
        End Property
        Private _出貨 As Boolean
        <Column(Storage:="_出貨", DbType:="Bit NOT NULL")> _
        Public Property 出貨() As Boolean
            Get
                Return Me._出貨
            End Get
            Set(ByVal value As Boolean)
                If ((Me._出貨 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨 = value
                    Me.SendPropertyChanged("出貨")
                End If
            End Set
        End Property
        Private _品圖 As Boolean
        <Column(Storage:="_品圖", DbType:="Bit NOT NULL")> _
        Public Property 品圖() As Boolean
            Get
                Return Me._品圖
            End Get
            Set(ByVal value As Boolean)
                If ((Me._品圖 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._品圖 = value
                    Me.SendPropertyChanged("品圖")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Longest free-text column here, at 500 characters; the length is not checked before
        ''' submit.
        ''' </summary>
        Private _配件備註 As String
        <Column(Storage:="_配件備註", DbType:="NVarChar(500)")> _
        Public Property 配件備註() As String
            Get
                Return Me._配件備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._配件備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._配件備註 = value
                    Me.SendPropertyChanged("配件備註")
                End If
            End Set
        End Property
        ''' <summary>
        ''' The quantity columns from here down are stored independently; the entity does not
        ''' recompute any of them from the others.
        ''' </summary>
        Private _訂單量 As Integer
        <Column(Storage:="_訂單量", DbType:="Int NOT NULL")> _
        Public Property 訂單量() As Integer
            Get
                Return Me._訂單量
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單量 = value
                    Me.SendPropertyChanged("訂單量")
                End If
            End Set
        End Property
        Private _損耗量 As Integer
        <Column(Storage:="_損耗量", DbType:="Int NOT NULL")> _
        Public Property 損耗量() As Integer
            Get
                Return Me._損耗量
            End Get
            Set(ByVal value As Integer)
                If ((Me._損耗量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗量 = value
                    Me.SendPropertyChanged("損耗量")
                End If
            End Set
        End Property
        Private _採購量 As Integer
        <Column(Storage:="_採購量", DbType:="Int NOT NULL")> _
        Public Property 採購量() As Integer
            Get
                Return Me._採購量
            End Get
            Set(ByVal value As Integer)
                If ((Me._採購量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._採購量 = value
                    Me.SendPropertyChanged("採購量")
                End If
            End Set
        End Property
        Private _出庫存 As Integer
        <Column(Storage:="_出庫存", DbType:="Int NOT NULL")> _
        Public Property 出庫存() As Integer
            Get
                Return Me._出庫存
            End Get
            Set(ByVal value As Integer)
                If ((Me._出庫存 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出庫存 = value
                    Me.SendPropertyChanged("出庫存")
                End If
            End Set
        End Property
        Private _庫存量 As Integer
        <Column(Storage:="_庫存量", DbType:="Int NOT NULL")> _
        Public Property 庫存量() As Integer
            Get
                Return Me._庫存量
            End Get
            Set(ByVal value As Integer)
                If ((Me._庫存量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._庫存量 = value
                    Me.SendPropertyChanged("庫存量")
                End If
            End Set
        End Property
        Private _單位 As String
        <Column(Storage:="_單位", DbType:="NVarChar(4)")> _
        Public Property 單位() As String
            Get
                Return Me._單位
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._單位, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單位 = value
                    Me.SendPropertyChanged("單位")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Single with the same exact-equality setter as 成本單價.
        ''' </summary>
        Private _生產成本 As Single
        <Column(Storage:="_生產成本", DbType:="Real NOT NULL")> _
        Public Property 生產成本() As Single
            Get
                Return Me._生產成本
            End Get
            Set(ByVal value As Single)
                If ((Me._生產成本 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._生產成本 = value
                    Me.SendPropertyChanged("生產成本")
                End If
            End Set
        End Property
        Private _損耗至少 As Integer
        <Column(Storage:="_損耗至少", DbType:="Int NOT NULL")> _
        Public Property 損耗至少() As Integer
            Get
                Return Me._損耗至少
            End Get
            Set(ByVal value As Integer)
                If ((Me._損耗至少 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗至少 = value
                    Me.SendPropertyChanged("損耗至少")
                End If
            End Set
        End Property
        Private _損耗大於 As Integer
        <Column(Storage:="_損耗大於", DbType:="Int NOT NULL")> _
        Public Property 損耗大於() As Integer
            Get
                Return Me._損耗大於
            End Get
            Set(ByVal value As Integer)
                If ((Me._損耗大於 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗大於 = value
                    Me.SendPropertyChanged("損耗大於")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Text form of a ratio, either "a/b" or a plain number, parsed by 損耗比率N into a Decimal
        ''' that defaults to 0.
        ''' </summary>
        Private _損耗比率 As String
        <Column(Storage:="_損耗比率", DbType:="VarChar(10)")> _
        Public Property 損耗比率() As String
            Get
                Return Me._損耗比率
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._損耗比率, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._損耗比率 = value
                    Me.SendPropertyChanged("損耗比率")
                End If
            End Set
        End Property
        Private _已製數量 As Integer
        <Column(Storage:="_已製數量", DbType:="Int NOT NULL")> _
        Public Property 已製數量() As Integer
            Get
                Return Me._已製數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._已製數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._已製數量 = value
                    Me.SendPropertyChanged("已製數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' TinyInt progress code; 進度製作S turns it into text through Data_Module.Data_進度東莞.
        ''' </summary>
        Private _進度製作 As Byte
        <Column(Storage:="_進度製作", DbType:="TinyInt NOT NULL")> _
        Public Property 進度製作() As Byte
            Get
                Return Me._進度製作
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度製作 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度製作 = value
                    Me.SendPropertyChanged("進度製作")
                End If
            End Set
        End Property
        Private _工單編號 As String
        <Column(Storage:="_工單編號", DbType:="VarChar(12)")> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable Int column, so Nothing is a valid value and is stored as NULL.
        ''' </summary>
        Private _未製數量 As Nullable(Of Integer)
        <Column(Storage:="_未製數量", DbType:="Int")> _
        Public Property 未製數量() As Nullable(Of Integer)
            Get
                Return Me._未製數量
            End Get
            Set(ByVal value As Nullable(Of Integer))
                ' Nullable.Equals treats two empty values as equal and an empty value as unequal
                ' to 0, so changing Nothing to 0 raises events but Nothing to Nothing does not.
                If (Not Me._未製數量.Equals(value) = True) Then
                    Me.SendPropertyChanging()
                    Me._未製數量 = value
                    Me.SendPropertyChanged("未製數量")
                End If
            End Set
        End Property
        Private _訂配件 As Boolean
        <Column(Storage:="_訂配件", DbType:="Bit NOT NULL")> _
        Public Property 訂配件() As Boolean
            Get
                Return Me._訂配件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._訂配件 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂配件 = value
                    Me.SendPropertyChanged("訂配件")
                End If
            End Set
        End Property
        Private _轉採購 As Boolean
        <Column(Storage:="_轉採購", DbType:="Bit NOT NULL")> _
        Public Property 轉採購() As Boolean
            Get
                Return Me._轉採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._轉採購 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._轉採購 = value
                    Me.SendPropertyChanged("轉採購")
                End If
            End Set
        End Property
        Private _天數 As Integer
        <Column(Storage:="_天數", DbType:="Int NOT NULL")> _
        Public Property 天數() As Integer
            Get
                Return Me._天數
            End Get
            Set(ByVal value As Integer)
                If ((Me._天數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._天數 = value
                    Me.SendPropertyChanged("天數")
                End If
            End Set
        End Property
        Private _基本價 As Integer
        <Column(Storage:="_基本價", DbType:="Int NOT NULL")> _
        Public Property 基本價() As Integer
            Get
                Return Me._基本價
            End Get
            Set(ByVal value As Integer)
                If ((Me._基本價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._基本價 = value
                    Me.SendPropertyChanged("基本價")
                End If
            End Set
        End Property
        Private _訂單數量 As Integer
        <Column(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
        Public Property 訂單數量() As Integer
            Get
                Return Me._訂單數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單數量 = value
                    Me.SendPropertyChanged("訂單數量")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Two-character Unicode column; like the other string columns, the setter applies no
        ''' length check.
        ''' </summary>
        Private _高图 As String
        <Column(Storage:="_高图", DbType:="NVarChar(2)")> _
        Public Property 高图() As String
            Get
                Return Me._高图
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._高图, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._高图 = value
                    Me.SendPropertyChanged("高图")
                End If
            End Set
        End Property
        Private _低图 As String
        <Column(Storage:="_低图", DbType:="NVarChar(2)")> _
        Public Property 低图() As String
            Get
                Return Me._低图
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._低图, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._低图 = value
                    Me.SendPropertyChanged("低图")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Nullable Int despite its name: it is not the primary key, and D13序號 carries the
        ''' identity.
        ''' </summary>
        Private _ID As Nullable(Of Integer)
        <Column(Storage:="_ID", DbType:="Int")> _
        Public Property ID() As Nullable(Of Integer)
            Get
                Return Me._ID
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Not Me._ID.Equals(value) = True) Then
                    Me.SendPropertyChanging()
                    Me._ID = value
                    Me.SendPropertyChanged("ID")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal(9,2) NOT NULL; this setter does not round, so 1.234 is held in memory as given
        ''' until the database stores it.
        ''' </summary>
        Private _模 As Decimal
        <Column(Storage:="_模", DbType:="Decimal(9,2) NOT NULL")> _
        Public Property 模() As Decimal
            Get
                Return Me._模
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Compare ignores scale, so replacing 1.5 with 1.50 counts as no change
                ' and raises nothing.
                If (Decimal.Compare(Me._模, value) <> 0) Then
                    Me.SendPropertyChanging()
                    Me._模 = value
                    Me.SendPropertyChanged("模")
                End If
            End Set
        End Property
        Private _编号品名 As String
        <Column(Storage:="_编号品名", DbType:="NVarChar(100)")> _
        Public Property 编号品名() As String
            Get
                Return Me._编号品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._编号品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._编号品名 = value
                    Me.SendPropertyChanged("编号品名")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Single with the exact-equality setter, the same as the other Real columns.
        ''' </summary>
        Private _持分單價 As Single
        <Column(Storage:="_持分單價", DbType:="Real NOT NULL")> _
        Public Property 持分單價() As Single
            Get
                Return Me._持分單價
            End Get
            Set(ByVal value As Single)
                If ((Me._持分單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._持分單價 = value
                    Me.SendPropertyChanged("持分單價")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Another nullable Int that uses the Nullable.Equals check, just like ID.
        ''' </summary>
        Private _IDA As Nullable(Of Integer)
        <Column(Storage:="_IDA", DbType:="Int")> _
        Public Property IDA() As Nullable(Of Integer)
            Get
                Return Me._IDA
            End Get
            Set(ByVal value As Nullable(Of Integer))
                If (Not Me._IDA.Equals(value) = True) Then
                    Me.SendPropertyChanging()
                    Me._IDA = value
                    Me.SendPropertyChanged("IDA")
                End If
            End Set
        End Property
        Private _累計製作量 As Integer
        <Column(Storage:="_累計製作量", DbType:="Int NOT NULL")> _
        Public Property 累計製作量() As Integer
            Get
                Return Me._累計製作量
            End Get
            Set(ByVal value As Integer)
                If ((Me._累計製作量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._累計製作量 = value
                    Me.SendPropertyChanged("累計製作量")
                End If
            End Set
        End Property
        Private _製作量 As Integer
        <Column(Storage:="_製作量", DbType:="Int NOT NULL")> _
        Public Property 製作量() As Integer
            Get
                Return Me._製作量
            End Get
            Set(ByVal value As Integer)
                If ((Me._製作量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._製作量 = value
                    Me.SendPropertyChanged("製作量")
                End If
            End Set
        End Property
        Private _客戶料號 As String
        <Column(Storage:="_客戶料號", DbType:="NVarChar(50)")> _
        Public Property 客戶料號() As String
            Get
                Return Me._客戶料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶料號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶料號 = value
                    Me.SendPropertyChanged("客戶料號")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Last mapped column; it is separate from 轉採購 above, and the two flags are never
        ''' synchronised here.
        ''' </summary>
        Private _X42A轉採購 As Boolean
        <Column(Storage:="_X42A轉採購", DbType:="Bit NOT NULL")> _
        Public Property X42A轉採購() As Boolean
            Get
                Return Me._X42A轉採購
            End Get
            Set(ByVal value As Boolean)
                If ((Me._X42A轉採購 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X42A轉採購 = value
                    Me.SendPropertyChanged("X42A轉採購")
                End If
            End Set
        End Property
#Region " Property Changed "

        ''' <summary>
        ''' Both events implement the standard interfaces, so a DataContext and binding sources can
        ''' subscribe without knowing this class.
        ''' </summary>
        Public Event PropertyChanging(ByVal sender As Object, ByVal e As PropertyChangingEventArgs) Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' A single shared args object with an empty property name serves every PropertyChanging
        ''' raise, so listeners learn only that something on the sender is about to change, not
        ''' which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' Every mapped setter calls this first; Overridable lets a derived class intercept the
        ''' notice.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the delegate field VB generates for the event; when no
            ' handler is attached, nothing is raised.
            If (Not PropertyChangingEvent Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called after the field is assigned, with the exact property name, so bound controls
        ''' re-read only that property.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            ' New args are created only when a handler is attached, so an entity with no listeners
            ' allocates nothing per change.
            If (Not PropertyChangedEvent Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

#End Region
#End Region

#Region "副程式"
        ''' <summary>
        ''' Selection flag with no Column attribute, so LINQ to SQL neither loads, tracks nor saves
        ''' it; it resets to False on every newly materialised entity.
        ''' </summary>
        Private m_check As Boolean = False
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 選() As Boolean
            Get ''判讀 check value
                Return Me.m_check
            End Get
            Set(ByVal Value As Boolean)
                ' Unlike the mapped setters, this raises no change events, so a bound control does
                ' not hear about the change through INotifyPropertyChanged.
                Me.m_check = Value
            End Set
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 本圖ToArray As Byte()
            Get
                ' Recomputed on every read from X42序號B, with no caching here; a grid that reads it
                ' once per cell repaint calls the helper each time.
                Return Gra_東莞.Gra_東莞2_本圖_ToArray(Me._X42序號B)
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 本圖ToImage As Image
            Get
                ' Same key as 本圖ToArray, but the helper returns an Image; it is also fetched
                ' afresh on every get.
                Return Gra_東莞.Gra_東莞2_本圖_ToImage(Me._X42序號B)
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
               Public ReadOnly Property 配件型別E() As EI_配件型別
            Get
                ' Option Strict Off lets the Byte convert implicitly to the enum; a code with no
                ' matching member still comes back, and its ToString is just the number.
                Return Me._配件型別
            End Get
        End Property

        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 配件型別S() As String
            Get
                ' Appends a count for the two types that carry lists; for example, 組裝 with 組裝關聯
                ' "3,5," gives "組裝(2)", and 生產 with 對應製程 "A,,B" gives "生產(2)".
                If 配件型別E = EI_配件型別.組裝 Then
                    Return CType(Me.配件型別E, EI_配件型別).ToString & "(" & Me.組裝關聯數.ToString & ")"
                ElseIf 配件型別E = EI_配件型別.生產 Then
                    Return CType(Me.配件型別E, EI_配件型別).ToString & "(" & Me.製程數.ToString & ")"
                Else
                    ' Every other type, including undefined codes, shows only the enum text with
                    ' no count.
                    Return CType(Me.配件型別E, EI_配件型別).ToString
                End If
            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 組裝關聯ID() As Integer()
            Get
                ' The list is parsed only for the 組裝 type; any other type returns an empty array
                ' even when 組裝關聯 holds text.
                If 配件型別E = EI_配件型別.組裝 Then
                    Dim nnn As New List(Of Integer)
                    ' Split on commas after the VFunction.IsNull fallback; a trailing or doubled
                    ' comma yields empty entries, which the check below drops.
                    Dim vvv() As String = VFunction.IsNull(Me._組裝關聯, "").Split(",")
                    For i As Integer = 0 To vvv.Length - 1 Step 1
                        If String.IsNullOrEmpty(vvv(i)) = False Then
                            ' CInt on a non-numeric entry throws InvalidCastException, so one bad
                            ' entry makes the whole getter, and 配件型別S and 組裝關聯數 with it, fail; for
                            ' example, "12,,7," gives {12, 7}.
                            nnn.Add(CInt(vvv(i)))
                        End If
                    Next
                    Return nnn.ToArray
                Else
                    Return New Integer() {}
                End If
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 組裝關聯數() As Integer
            Get
                ' Re-parses the list on every read; it is 0 for any type other than 組裝.
                Return 組裝關聯ID.Length
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 製程數() As Integer
            Get
                ' Counts entries without converting them, so unlike 組裝關聯ID it cannot throw on
                ' non-numeric text; for example, "A,B,,C" gives 3.
                Dim x As Integer = 0
                ' Only the 生產 type is counted; every other type returns 0 whatever 對應製程 holds.
                If 配件型別E = EI_配件型別.生產 Then
                    If String.IsNullOrEmpty(Me._對應製程) = False Then
                        Dim vvv() As String = VFunction.IsNull(Me._對應製程, "").Split(",")
                        For i As Integer = 0 To vvv.Length - 1 Step 1
                            If String.IsNullOrEmpty(vvv(i)) = False Then
                                x += 1
                            End If
                        Next
                    End If
                End If
                Return x
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 代號() As String
            Get
                ' Passes only the supplier code to the Data_東莞 helper and returns its result as
                ' is.
                Return Data_東莞.Data_東莞_廠商代號_X(Me._廠商代號)
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 廠商() As String
            Get
                ' Passes both the stored code and the stored short name, so the helper can choose
                ' between them.
                Return Data_東莞.Data_東莞_廠商簡稱_X(Me._廠商代號, Me._廠商簡稱)
            End Get
        End Property
        ''' <summary>
        ''' Defaults to 1 when the text is Nothing or empty, so a missing quantity counts as one
        ''' unit.
        ''' </summary>
        Public ReadOnly Property 對應數量N() As Decimal
            Get
                Dim n As Decimal = 1
                If String.IsNullOrEmpty(Me._對應數量) = False Then
                    Dim i As Integer = Me._對應數量.IndexOf("/")
                    ' A slash at position 0, as in "/4", fails this test and falls to Val below,
                    ' which yields 0.
                    If i > 0 Then
                        ' CInt throws on non-numeric text on either side of the slash, for example
                        ' "x/4".
                        Dim a As Integer = CInt(Me._對應數量.Substring(0, i))
                        Dim b As Integer = CInt(Me._對應數量.Substring(i + 1))
                        ' A zero or negative side leaves the default 1; for example, "0/5" gives
                        ' 1, not 0.
                        If a > 0 AndAlso b > 0 Then
                            ' Integer division in VB gives a Double, which is rounded to four
                            ' places away from zero and then converted to Decimal; for example,
                            ' "1/3" gives 0.3333 and "2/3" gives 0.6667.
                            n = Math.Round(a / b, 4, MidpointRounding.AwayFromZero)
                        End If
                    Else
                        ' Val reads the leading number and ignores the rest, so "2.5pcs" gives
                        ' 2.5, "abc" gives 0, and "-1" gives -1; none of these throws.
                        n = Val(Me._對應數量)
                    End If
                End If
                Return n
            End Get
        End Property
        ''' <summary>
        ''' Same parsing as 對應數量N, except that the default and the result for rejected fractions are
        ''' 0 rather than 1.
        ''' </summary>
        Public ReadOnly Property 損耗比率N() As Decimal
            Get
                Dim n As Decimal = 0
                If String.IsNullOrEmpty(Me._損耗比率) = False Then
                    Dim i As Integer = Me._損耗比率.IndexOf("/")
                    If i > 0 Then
                        Dim a As Integer = CInt(Me._損耗比率.Substring(0, i))
                        Dim b As Integer = CInt(Me._損耗比率.Substring(i + 1))
                        If a > 0 AndAlso b > 0 Then
                            ' Four-place rounding away from zero; for example, "1/20" gives 0.05
                            ' and "1/7" gives 0.1429.
                            n = Math.Round(a / b, 4, MidpointRounding.AwayFromZero)
                        End If
                    Else
                        ' Val keeps a leading number and drops the rest, so "5%" gives 5, not
                        ' 0.05; the result is not treated as a percentage.
                        n = Val(Me._損耗比率)
                    End If
                End If
                Return n
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 進度製作S() As String
            Get
                ' Passes the raw progress byte to Data_Module.Data_進度東莞 and returns its text.
                Return Data_Module.Data_進度東莞(Me._進度製作)
            End Get
        End Property
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 客戶() As String
            Get
                ' Like 廠商, this passes both the customer code and the stored short name to the
                ' Data_東莞 helper.
                Return Data_東莞.Data_東莞_客戶簡稱_X(Me._客戶代號, Me._客戶簡稱)
            End Get
        End Property

#End Region
    End Class
End Namespace
