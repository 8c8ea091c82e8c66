' Maps one row of the database object East.D12應出V to an object through LINQ to SQL and tells
' listeners about every change to its data. The DataContext fills the private fields named in each
' Column attribute, and each public setter reports real changes through SendPropertyChanging and
' SendPropertyChanged. Those two methods raise the INotifyPropertyChanging and
' INotifyPropertyChanged events that the change tracker and data-bound controls listen to. The
' read-only properties at the end are not mapped to columns. Each time they are read, they work
' out display values from the stored fields: images from _X42序號B, text from _進度出貨, and a shipment
' label from the shipment number and count.
Imports System.Data.Linq.Mapping
Imports System.ComponentModel
Imports Vic.VFunction
Namespace DC63
    ''' <summary>
    ''' The Table attribute names the database object that the DataContext queries and updates. Only
    ''' members with a Column attribute take part in that SQL; the read-only properties at the
    ''' bottom are never read from or written to the database.
    ''' </summary>
    <Table(Name:="East.D12應出V")>
    Public Class D12應出V
        Implements INotifyPropertyChanging, INotifyPropertyChanged


        ''' <summary>
        ''' One shared args instance is reused for every PropertyChanging event. No object is
        ''' allocated per assignment, and the event never says which property is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As _
            PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)

#Region "D1序號"
        ''' <summary>
        ''' The storage argument on the Column attribute below points LINQ to SQL at this field, so
        ''' rows loaded from the database are written straight into it and bypass the setter. No
        ''' change events fire while the DataContext materializes an entity.
        ''' </summary>
        Private _D12序號 As Integer
        ''' <summary>
        ''' As the only primary key, this column is what the DataContext uses to identify the
        ''' entity. Two queries that return the same D12序號 give back the same cached object within
        ''' one DataContext, and updates are matched to rows by this value.
        ''' </summary>
        <Column(storage:="_D12序號", DbType:="Int NOT NULL",
            IsPrimaryKey:=True)>
        Public Property D12序號() As Integer
            Get
                Return _D12序號
            End Get
            Set(ByVal value As Integer)
                ' The guard keeps a same-value assignment from raising either event, so the
                ' DataContext does not see the entity as modified and bound controls do not
                ' refresh for nothing.
                If (_D12序號 <> value) Then
                    ' The changing notice must come before the field is overwritten so that
                    ' listeners can still read the old value. The changed notice, with the
                    ' property name, comes after the new value is in place; every setter below
                    ' keeps this order.
                    SendPropertyChanging()
                    _D12序號 = value
                    SendPropertyChanged("D12序號")
                End If
            End Set
        End Property
#End Region
        Private _D11序號 As Integer
        <Column(storage:="_D11序號", DbType:="Int NOT NULL")>
        Public Property D11序號() As Integer
            Get
                Return _D11序號
            End Get
            Set(ByVal value As Integer)
                If (_D11序號 <> value) Then
                    SendPropertyChanging()
                    _D11序號 = value
                    SendPropertyChanged("D11序號")
                End If
            End Set
        End Property


        ''' <summary>
        ''' A nullable Int column maps to Integer?, and Nothing here stands for a database NULL.
        ''' </summary>
        Private _出貨單號 As Integer?
        <Column(storage:="_出貨單號",
             DbType:="Int")>
        Public Property 出貨單號() As Integer?
            Get
                Return _出貨單號
            End Get
            Set(ByVal value As Integer?)
                ' Equals is used instead of <> because a lifted <> against Nothing yields Nothing,
                ' which an If treats as False. For example, with _出貨單號 = Nothing and value = 5, 5
                ' <> Nothing would give Nothing and no event would be raised, but Equals returns
                ' False, so the change is reported. The same pattern guards 出貨筆數 and ID.
                If (_出貨單號.Equals(value) = False) Then
                    SendPropertyChanging()
                    _出貨單號 = value
                    SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NChar(10) is fixed-length in SQL Server, so shorter values are padded with trailing
        ''' spaces on storage and come back that way. That padding flows into the text built by
        ''' 出貨單號S.
        ''' </summary>
        Private _出貨單號X As String
        <Column(storage:="_出貨單號X",
             DbType:="NChar(10)")>
        Public Property 出貨單號X() As String
            Get
                Return _出貨單號X
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals accepts Nothing on either side without throwing and
                ' compares ordinally and case-sensitively, so a change of letter case alone counts
                ' as a change and raises events.
                If (String.Equals(_出貨單號X, value) = False) Then
                    SendPropertyChanging()
                    _出貨單號X = value
                    SendPropertyChanged("出貨單號X")
                End If
            End Set
        End Property

        ''' <summary>
        ''' This count decides which form 出貨單號S returns: a value above 1 appends the count in
        ''' parentheses.
        ''' </summary>
        Private _出貨筆數 As Integer?
        <Column(storage:="_出貨筆數",
             DbType:="Int")>
        Public Property 出貨筆數() As Integer?
            Get
                Return _出貨筆數
            End Get
            Set(ByVal value As Integer?)
                If (_出貨筆數.Equals(value) = False) Then
                    SendPropertyChanging()
                    _出貨筆數 = value
                    SendPropertyChanged("出貨筆數")
                End If
            End Set
        End Property


        Private _X42序號A As Integer
        <Column(storage:="_X42序號A",
             DbType:="Int NOT NULL")>
        Public Property X42序號A() As Integer
            Get
                Return _X42序號A
            End Get
            Set(ByVal value As Integer)
                If (_X42序號A <> value) Then
                    SendPropertyChanging()
                    _X42序號A = value
                    SendPropertyChanged("X42序號A")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Besides being stored, this value is the key handed to Gra_東莞 by both 本圖ToArray and
        ''' 本圖ToImage.
        ''' </summary>
        Private _X42序號B As Integer
        <Column(storage:="_X42序號B",
             DbType:="Int NOT NULL")>
        Public Property X42序號B() As Integer
            Get
                Return _X42序號B
            End Get
            Set(ByVal value As Integer)
                If (_X42序號B <> value) Then
                    SendPropertyChanging()
                    _X42序號B = value
                    SendPropertyChanged("X42序號B")
                End If
            End Set
        End Property

        Private _順序 As Integer
        <Column(storage:="_順序",
             DbType:="Int NOT NULL")>
        Public Property 順序() As Integer
            Get
                Return _順序
            End Get
            Set(ByVal value As Integer)
                If (_順序 <> value) Then
                    SendPropertyChanging()
                    _順序 = value
                    SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False marks the column as non-nullable to the mapping. The setter itself
        ''' accepts Nothing and does not check the NVarChar(100) length, so both limits are enforced
        ''' only by the mapping and the database when changes are submitted.
        ''' </summary>
        Private _產品編號 As String
        <Column(storage:="_產品編號",
             DbType:="NVarChar(100) NOT NULL",
             CanBeNull:=False)>
        Public Property 產品編號() As String
            Get
                Return _產品編號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_產品編號, value) = False) Then
                    SendPropertyChanging()
                    _產品編號 = value
                    SendPropertyChanged("產品編號")
                End If
            End Set
        End Property

        Private _產品型式 As String
        <Column(storage:="_產品型式",
             DbType:="NVarChar(16)")>
        Public Property 產品型式() As String
            Get
                Return _產品型式
            End Get
            Set(ByVal value As String)
                If (String.Equals(_產品型式, value) = False) Then
                    SendPropertyChanging()
                    _產品型式 = value
                    SendPropertyChanged("產品型式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Byte matches TinyInt, so the type itself holds the value in the range 0 to 255.
        ''' </summary>
        Private _配件型別 As Byte
        <Column(storage:="_配件型別",
             DbType:="TinyInt NOT NULL")>
        Public Property 配件型別() As Byte
            Get
                Return _配件型別
            End Get
            Set(ByVal value As Byte)
                If (_配件型別 <> value) Then
                    SendPropertyChanging()
                    _配件型別 = value
                    SendPropertyChanged("配件型別")
                End If
            End Set
        End Property

        Private _配件 As Boolean
        <Column(storage:="_配件",
             DbType:="Bit NOT NULL")>
        Public Property 配件() As Boolean
            Get
                Return _配件
            End Get
            Set(ByVal value As Boolean)
                If (_配件 <> value) Then
                    SendPropertyChanging()
                    _配件 = value
                    SendPropertyChanged("配件")
                End If
            End Set
        End Property

        Private _成品重 As Integer
        <Column(storage:="_成品重",
             DbType:="Int NOT NULL")>
        Public Property 成品重() As Integer
            Get
                Return _成品重
            End Get
            Set(ByVal value As Integer)
                If (_成品重 <> value) Then
                    SendPropertyChanging()
                    _成品重 = value
                    SendPropertyChanged("成品重")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar, unlike the NVarChar columns around it, is a non-Unicode column, so characters
        ''' outside its code page may not survive a round trip; the length limit is 8.
        ''' </summary>
        Private _客戶代號 As String
        <Column(storage:="_客戶代號",
             DbType:="VarChar(8) NOT NULL",
             CanBeNull:=False)>
        Public Property 客戶代號() As String
            Get
                Return _客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_客戶代號, value) = False) Then
                    SendPropertyChanging()
                    _客戶代號 = value
                    SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        Private _客戶簡稱 As String
        <Column(storage:="_客戶簡稱",
             DbType:="NVarChar(12) NOT NULL",
             CanBeNull:=False)>
        Public Property 客戶簡稱() As String
            Get
                Return _客戶簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(_客戶簡稱, value) = False) Then
                    SendPropertyChanging()
                    _客戶簡稱 = value
                    SendPropertyChanged("客戶簡稱")
                End If
            End Set
        End Property

        Private _訂單號碼 As String
        <Column(storage:="_訂單號碼",
             DbType:="NVarChar(30) NOT NULL",
             CanBeNull:=False)>
        Public Property 訂單號碼() As String
            Get
                Return _訂單號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(_訂單號碼, value) = False) Then
                    SendPropertyChanging()
                    _訂單號碼 = value
                    SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        Private _服務業務 As Integer
        <Column(storage:="_服務業務",
             DbType:="Int NOT NULL")>
        Public Property 服務業務() As Integer
            Get
                Return _服務業務
            End Get
            Set(ByVal value As Integer)
                If (_服務業務 <> value) Then
                    SendPropertyChanging()
                    _服務業務 = value
                    SendPropertyChanged("服務業務")
                End If
            End Set
        End Property

        Private _訂單量 As Integer
        <Column(storage:="_訂單量",
             DbType:="Int NOT NULL")>
        Public Property 訂單量() As Integer
            Get
                Return _訂單量
            End Get
            Set(ByVal value As Integer)
                If (_訂單量 <> value) Then
                    SendPropertyChanging()
                    _訂單量 = value
                    SendPropertyChanged("訂單量")
                End If
            End Set
        End Property

        Private _產品系列 As String
        <Column(storage:="_產品系列",
             DbType:="NVarChar(20)")>
        Public Property 產品系列() As String
            Get
                Return _產品系列
            End Get
            Set(ByVal value As String)
                If (String.Equals(_產品系列, value) = False) Then
                    SendPropertyChanging()
                    _產品系列 = value
                    SendPropertyChanged("產品系列")
                End If
            End Set
        End Property

        Private _訂配件 As Boolean
        <Column(storage:="_訂配件",
             DbType:="Bit NOT NULL")>
        Public Property 訂配件() As Boolean
            Get
                Return _訂配件
            End Get
            Set(ByVal value As Boolean)
                If (_訂配件 <> value) Then
                    SendPropertyChanging()
                    _訂配件 = value
                    SendPropertyChanged("訂配件")
                End If
            End Set
        End Property

        Private _高图 As String
        <Column(storage:="_高图",
             DbType:="NVarChar(2)")>
        Public Property 高图() As String
            Get
                Return _高图
            End Get
            Set(ByVal value As String)
                If (String.Equals(_高图, value) = False) Then
                    SendPropertyChanging()
                    _高图 = value
                    SendPropertyChanged("高图")
                End If
            End Set
        End Property

        Private _低图 As String
        <Column(storage:="_低图",
             DbType:="NVarChar(2)")>
        Public Property 低图() As String
            Get
                Return _低图
            End Get
            Set(ByVal value As String)
                If (String.Equals(_低图, value) = False) Then
                    SendPropertyChanging()
                    _低图 = value
                    SendPropertyChanged("低图")
                End If
            End Set
        End Property

        Private _ID As Integer?
        <Column(storage:="_ID", DbType:="Int")>
        Public Property ID() As Integer?
            Get
                Return _ID
            End Get
            Set(ByVal value As Integer?)
                If (_ID.Equals(value) = False) Then
                    SendPropertyChanging()
                    _ID = value
                    SendPropertyChanged("ID")
                End If
            End Set
        End Property

        Private _编号品名 As String
        <Column(storage:="_编号品名", DbType:="NVarChar(100)")>
        Public Property 编号品名() As String
            Get
                Return _编号品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(_编号品名, value) = False) Then
                    SendPropertyChanging()
                    _编号品名 = value
                    SendPropertyChanged("编号品名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The value is held and compared as a string, exactly as the VarChar(10) column stores it;
        ''' the setter does not parse or check it.
        ''' </summary>
        Private _對應數量 As String
        <Column(storage:="_對應數量", DbType:="VarChar(10)")>
        Public Property 對應數量() As String
            Get
                Return _對應數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(_對應數量, value) = False) Then
                    SendPropertyChanging()
                    _對應數量 = value
                    SendPropertyChanged("對應數量")
                End If
            End Set
        End Property
        Private _客戶料號 As String
        <Column(storage:="_客戶料號", DbType:="NVarChar(50)")>
        Public Property 客戶料號() As String
            Get
                Return _客戶料號
            End Get
            Set(ByVal value As String)
                If (String.Equals(_客戶料號, value) = False) Then
                    SendPropertyChanging()
                    _客戶料號 = value
                    SendPropertyChanged("客戶料號")
                End If
            End Set
        End Property


        Private _出貨量 As Integer
        <Column(storage:="_出貨量",
             DbType:="Int NOT NULL")>
        Public Property 出貨量() As Integer
            Get
                Return _出貨量
            End Get
            Set(ByVal value As Integer)
                If (_出貨量 <> value) Then
                    SendPropertyChanging()
                    _出貨量 = value
                    SendPropertyChanged("出貨量")
                End If
            End Set
        End Property


        Private _累計出貨量 As Integer
        <Column(storage:="_累計出貨量",
             DbType:="Int NOT NULL")>
        Public Property 累計出貨量() As Integer

            Get
                Return _累計出貨量
            End Get
            Set(ByVal value As Integer)
                If (_累計出貨量 <> value) Then
                    SendPropertyChanging()
                    _累計出貨量 = value
                    SendPropertyChanged("累計出貨量")
                End If
            End Set
        End Property

        Private _累計請款量 As Integer
        <Column(storage:="_累計請款量",
             DbType:="Int NOT NULL")>
        Public Property 累計請款量() As Integer
            Get
                Return _累計請款量
            End Get
            Set(ByVal value As Integer)
                If (_累計請款量 <> value) Then
                    SendPropertyChanging()
                    _累計請款量 = value
                    SendPropertyChanged("累計請款量")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Besides being stored, this byte is passed to Data_Module.Data_進度東莞 by 進度出貨S to produce
        ''' its text.
        ''' </summary>
        Private _進度出貨 As Byte
        <Column(storage:="_進度出貨",
          DbType:="TinyInt NOT NULL")>
        Public Property 進度出貨() As Byte
            Get
                Return _進度出貨
            End Get
            Set(ByVal value As Byte)
                If (_進度出貨 <> value) Then
                    SendPropertyChanging()
                    _進度出貨 = value
                    SendPropertyChanged("進度出貨")
                End If
            End Set
        End Property

        Private _跨區 As Boolean
        <Column(storage:="_跨區",
             DbType:="Bit NOT NULL")>
        Public Property 跨區() As Boolean
            Get
                Return _跨區
            End Get
            Set(ByVal value As Boolean)
                If (_跨區 <> value) Then
                    SendPropertyChanging()
                    _跨區 = value
                    SendPropertyChanged("跨區")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic creates hidden backing fields, PropertyChangingEvent and
        ''' PropertyChangedEvent, for these events; the two Send methods below test those fields
        ''' directly.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler _
            Implements INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged As PropertyChangedEventHandler _
            Implements INotifyPropertyChanged.PropertyChanged


        ''' <summary>
        ''' Protected and Overridable, so a derived class can change how notifications are sent.
        ''' Every setter calls this before it assigns.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' When no handler is attached, the backing field is Nothing and nothing is raised.
            If (Not (PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called after each assignment with the property's own name, so a listener can tell which
        ''' column changed.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (PropertyChangedEvent) Is Nothing) Then
                ' A new args object is built for each call because it carries the property name,
                ' unlike the shared changing args.
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Bindable marks the property for data binding, and RefreshProperties.Repaint asks
        ''' designers and property grids to repaint when it changes. No Column attribute is present,
        ''' so the value is never persisted.
        ''' </summary>
        <Bindable(True)>
        <RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 本圖ToArray() As Byte()
            Get
                ' The backing field is read directly. Each read calls Gra_東莞 again, since nothing
                ' is cached here, so binding to both image properties means two calls per refresh.
                Return Gra_東莞.Gra_東莞2_本圖_ToArray(_X42序號B)

            End Get
        End Property
        <Bindable(True)>
        <RefreshProperties(RefreshProperties.Repaint)>
        Public ReadOnly Property 本圖ToImage() As Image
            Get
                ' Same key as 本圖ToArray. Setting X42序號B raises PropertyChanged only under the name
                ' "X42序號B", so a binding reads this value again only when it fetches it again.
                Return Gra_東莞.Gra_東莞2_本圖_ToImage(_X42序號B)

            End Get
        End Property

        <RefreshProperties(RefreshProperties.Repaint)>
        <Bindable(True)>
        Public ReadOnly Property 進度出貨S() As String
            Get
                ' Recomputed from the stored byte on every read. Changing 進度出貨 raises
                ' PropertyChanged only for 進度出貨, not for this property.
                Return Data_Module.Data_進度東莞(_進度出貨)
            End Get
        End Property
        ''' <summary>
        ''' Builds the shipment label from three stored fields. The multi-shipment check comes
        ''' first, so a count above 1 always wins over the single-number form.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint)>
        <Bindable(True)>
        Public ReadOnly Property 出貨單號S() As String
            Get
                ' For a count of 3 the label is 出貨單號X followed by "(3)". When 出貨筆數 is Nothing, the
                ' lifted > gives Nothing, which If treats as False, so control falls through to
                ' the next check.
                If 出貨筆數 > 1 Then Return IsNull(出貨單號X, "") & "(" & 出貨筆數.ToString & ")"
                ' Only the text column 出貨單號X is shown; the numeric 出貨單號 only decides whether it is
                ' shown. A Nothing or non-positive 出貨單號 falls through, just as a Nothing count
                ' does above.
                If 出貨單號 > 0 Then Return IsNull(出貨單號X, "")
                ' Reached when the count is not above 1 and the numeric shipment number is Nothing
                ' or not positive.
                Return String.Empty
            End Get
        End Property
    End Class

End Namespace
