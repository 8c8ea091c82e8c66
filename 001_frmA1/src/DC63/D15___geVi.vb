' LINQ to SQL entity class that maps one row of the "East.D15地址V" table: four integer columns and
' a set of contact and address strings. Each property setter compares the old and new value. Only
' on a real change does it raise PropertyChanging, store the value, and then raise PropertyChanged
' with the property name, so change tracking and data binding both see the edit. The read-only 地址
' property joins the two address parts for display and is not mapped to any column.
Imports System.Data.Linq.Mapping

Namespace DC63

    ''' <summary>
    ''' The schema-qualified name is passed to LINQ to SQL exactly as written, so the class only
    ''' matches a database that has this object under that schema.
    ''' </summary>
    <Table(Name:="East.D15地址V")> _
    Public Class D15地址V
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Each column attribute names one of these fields as its Storage, so LINQ to SQL fills
        ''' rows straight into the fields when loading and raises no change events.
        ''' </summary>
        Private _D15序號 As Integer
        Private _D11序號 As Integer
        Private _X12序號 As Integer
        ''' <summary>
        ''' The four integer fields back Int NOT NULL columns and start at 0 on a newly created
        ''' instance.
        ''' </summary>
        Private _數量 As Integer
        '稱呼
        Private _稱呼 As String
        '姓名
        Private _簡稱 As String
        '主電話
        Private _電話 As String
        '傳真
        Private _傳真 As String
        '接洽人
        Private _接洽人 As String
        '郵遞區號
        Private _郵遞區號 As String
        '住址縣市+鄉鎮
        Private _縣市鄉鎮 As String
        '住址
        Private _送貨地址 As String
        Private _備註 As String
        ''' <summary>
        ''' The string fields back nullable columns and stay Nothing until a value is loaded or
        ''' assigned.
        ''' </summary>
        Private _Email As String

#Region "Event 區"

        Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging
        Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' One shared instance serves every changing notification, and its property name is empty,
        ''' so handlers learn only that something on this object is about to change.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)
        ''' <summary>
        ''' Setters call this before writing the field, so a listener can still read the original
        ''' value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate behind the event; it is Nothing while
            ' no handler is attached, and then nothing is raised.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' Called after the field is stored, with a fresh argument naming the property, so bound
        ''' controls can refresh just that value.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

#End Region

#Region "Column"

        ''' <summary>
        ''' The only key column, which LINQ to SQL uses for object identity and to locate the row on
        ''' update or delete.
        ''' </summary>
        <Column(Storage:="_D15序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
        Public Property D15序號() As Integer
            Get
                Return Me._D15序號
            End Get
            Set(ByVal value As Integer)
                ' Assigning the current value raises no events and leaves the entity unchanged.
                ' For example, if the key is 5, setting 5 does nothing; setting 6 raises changing,
                ' stores 6, and then raises changed for "D15序號".
                If ((Me._D15序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._D15序號 = value
                    Me.SendPropertyChanged("D15序號")
                End If
            End Set
        End Property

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

        <Column(Storage:="_X12序號", DbType:="Int NOT NULL")> _
        Public Property X12序號() As Integer
            Get
                Return Me._X12序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._X12序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X12序號 = value
                    Me.SendPropertyChanged("X12序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The same compare, notify and store pattern applies to every integer property here.
        ''' </summary>
        <Column(Storage:="_數量", DbType:="Int NOT NULL")> _
        Public Property 數量() As Integer
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Shared String.Equals handles Nothing on either side and compares ordinally. Nothing
        ''' versus Nothing counts as equal, but Nothing versus "" does not, so assigning "" to an
        ''' unset field still raises both events.
        ''' </summary>
        <Column(Storage:="_稱呼", DbType:="NVarChar(40)")> _
        Public Property 稱呼() As String
            Get
                Return Me._稱呼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._稱呼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稱呼 = value
                    Me.SendPropertyChanged("稱呼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The setter does not check length; the 12-character limit exists only in the column
        ''' definition.
        ''' </summary>
        <Column(Storage:="_簡稱", DbType:="NVarChar(12)")> _
        Public Property 簡稱() As String
            Get
                Return Me._簡稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._簡稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簡稱 = value
                    Me.SendPropertyChanged("簡稱")
                End If
            End Set
        End Property

        <Column(Storage:="_電話", DbType:="NVarChar(32)")> _
        Public Property 電話() As String
            Get
                Return Me._電話
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._電話, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._電話 = value
                    Me.SendPropertyChanged("電話")
                End If
            End Set
        End Property

        <Column(Storage:="_傳真", DbType:="NVarChar(32)")> _
        Public Property 傳真() As String
            Get
                Return Me._傳真
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._傳真, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._傳真 = value
                    Me.SendPropertyChanged("傳真")
                End If
            End Set
        End Property

        <Column(Storage:="_接洽人", DbType:="NVarChar(14)")> _
        Public Property 接洽人() As String
            Get
                Return Me._接洽人
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._接洽人, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._接洽人 = value
                    Me.SendPropertyChanged("接洽人")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other string columns, this one is VarChar rather than NVarChar, so the column
        ''' type is non-Unicode.
        ''' </summary>
        <Column(Storage:="_郵遞區號", DbType:="VarChar(6)")> _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._郵遞區號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Column(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")> _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._縣市鄉鎮, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Column(Storage:="_送貨地址", DbType:="NVarChar(60)")> _
        Public Property 送貨地址() As String
            Get
                Return Me._送貨地址
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._送貨地址, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._送貨地址 = value
                    Me.SendPropertyChanged("送貨地址")
                End If
            End Set
        End Property

        <Column(Storage:="_備註", DbType:="NVarChar(200)")> _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Email is stored without any format check here; any string, including Nothing, is
        ''' accepted and tracked.
        ''' </summary>
        <Column(Storage:="_Email", DbType:="NVarChar(200)")> _
        Public Property Email() As String
            Get
                Return Me._Email
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._Email, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._Email = value
                    Me.SendPropertyChanged("Email")
                End If
            End Set
        End Property

#End Region

#Region "其他定義"

        ''' <summary>
        ''' These attributes are binding and designer hints; Repaint asks a property grid to redraw
        ''' when this value changes.
        ''' </summary>
        <System.ComponentModel.Bindable(True)> _
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)> _
        Public ReadOnly Property 地址() As String
            Get
                ' Each part passes through Vic.VFunction.IsNull with an empty-string fallback
                ' before the two are joined with no separator. For example, "台北市中正區" and "重慶南路1段"
                ' become "台北市中正區重慶南路1段". Changing either part raises PropertyChanged for that part
                ' only, never for 地址.
                Return Vic.VFunction.IsNull(_縣市鄉鎮, "") & Vic.VFunction.IsNull(_送貨地址, "")
            End Get
        End Property

#End Region

    End Class

End Namespace
