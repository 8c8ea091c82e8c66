' Maps each row of the database object Gra.D23裝箱號碼V to an object for LINQ to SQL, with one
' property per column and 裝箱號碼 as the primary key. Every mapped setter first compares the new
' value with its backing field. Only when they differ does it call SendPropertyChanging, write the
' field, and then call SendPropertyChanged with the property's name, which lets the data context
' track edits and lets bound controls refresh. Rows loaded from the database fill the backing
' fields directly through the Storage names, so loading fires no events. Beside the columns sit
' three unmapped properties: a selection flag 選 and two read-only texts built from 裝箱號碼 on every
' read.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Namespace DC54
''' <summary>
''' LINQ to SQL builds its queries and updates against this name; only properties carrying a Column
''' attribute take part in them, so the three properties at the end of the class are never read from
''' or written to the database.
''' </summary>
<Table(Name:="Gra.D23裝箱號碼V")> _
Public Class D23裝箱號碼V 
    Implements INotifyPropertyChanging, INotifyPropertyChanged
    
    ''' <summary>
    ''' One shared instance serves every PropertyChanging event from every object of this class. Its
    ''' property name is empty, so a handler learns only that this object is about to change, not
    ''' which property; that is enough for LINQ to SQL to copy the object's original values before
    ''' the first edit.
    ''' </summary>
    Private Shared emptyChangingEventArgs As PropertyChangingEventArgs = New PropertyChangingEventArgs(String.Empty)
    
    ''' <summary>
    ''' Backing fields, one per mapped column. Each is named in a Column attribute's Storage, so
    ''' LINQ to SQL writes them directly when it loads a row, bypassing the setters and their
    ''' events.
    ''' </summary>
    Private _裝箱號碼 As Integer
    
    Private _發貨日期 As Date
    
    Private _發貨人員 As Integer
    
    Private _發貨姓名 As String
    
    Private _XL2序號 As Integer
    
    Private _貨運公司 As String
    
    Private _查貨網址 As String
    
    Private _廠商代號 As String
    
    Private _廠商簡稱 As String
    
    Private _廠商稅別 As Byte
    
    Private _廠商稅率 As Decimal
    
    Private _應付月份 As String
    
    Private _應付年度 As String
    
    Private _運費 As Integer
    
    Private _貨號 As String
    
    Private _筆數 As Integer
    
    Private _金額 As Decimal
    
    Private _客戶代號 As String
    
    Private _客戶簡稱 As String
    
    Private _早班車 As Boolean
    
    Private _送貨方式 As String
    
    Private _X12序號 As Integer
    
    Private _稱呼 As String
    
    Private _簡稱 As String
    
    Private _電話 As String
    
    Private _傳真 As String
    
    Private _接洽人 As String
    
    Private _郵遞區號 As String
    
    Private _縣市鄉鎮 As String
    
    Private _送貨地址 As String
    
    Private _已匯 As Boolean
    
    Private _件數 As Integer
    
    Private _備註 As String
    
    ''' <summary>
    ''' As the primary key, this value is the row's identity for LINQ to SQL. Code128 and Code128數字
    ''' also read it, but this setter announces only "裝箱號碼", so bindings on those two are not told
    ''' to refresh when it changes.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裝箱號碼", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property 裝箱號碼() As Integer
        Get
            Return Me._裝箱號碼
        End Get
        Set
            ' Value-type setters compare with =, so assigning the value already stored fires no
            ' events and leaves the object unmarked; setting 裝箱號碼 to 5 when it already holds 5
            ' does nothing.
            If ((Me._裝箱號碼 = value)  _
                        = false) Then
                ' Changing is raised before the field write so handlers still see the old value,
                ' and changed follows the write so they see the new one; reversing the two calls
                ' would let the change tracker record the new value as the original.
                Me.SendPropertyChanging
                Me._裝箱號碼 = value
                Me.SendPropertyChanged("裝箱號碼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發貨日期", DbType:="Date NOT NULL")>  _
    Public Property 發貨日期() As Date
        Get
            Return Me._發貨日期
        End Get
        Set
            ' Date = compares the full date and time, while the column stores only the date.
            ' Assigning the same day at 14:00 over that day at 00:00 therefore counts as a change
            ' and raises both events, though the saved column value stays the same.
            If ((Me._發貨日期 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._發貨日期 = value
                Me.SendPropertyChanged("發貨日期")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發貨人員", DbType:="Int NOT NULL")>  _
    Public Property 發貨人員() As Integer
        Get
            Return Me._發貨人員
        End Get
        Set
            If ((Me._發貨人員 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._發貨人員 = value
                Me.SendPropertyChanged("發貨人員")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' This column allows NULL, so after a load the property can hold Nothing; the NVarChar(12)
    ''' length is applied only by the database, not by the setter.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發貨姓名", DbType:="NVarChar(12)")>  _
    Public Property 發貨姓名() As String
        Get
            Return Me._發貨姓名
        End Get
        Set
            ' String.Equals is ordinal and case-sensitive, so "a" to "A" counts as a change.
            ' Nothing and an empty string are also different values here, so assigning "" over
            ' Nothing raises both events.
            If (String.Equals(Me._發貨姓名, value) = false) Then
                Me.SendPropertyChanging
                Me._發貨姓名 = value
                Me.SendPropertyChanged("發貨姓名")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_XL2序號", DbType:="Int NOT NULL")>  _
    Public Property XL2序號() As Integer
        Get
            Return Me._XL2序號
        End Get
        Set
            If ((Me._XL2序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._XL2序號 = value
                Me.SendPropertyChanged("XL2序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨運公司", DbType:="NVarChar(50)")>  _
    Public Property 貨運公司() As String
        Get
            Return Me._貨運公司
        End Get
        Set
            If (String.Equals(Me._貨運公司, value) = false) Then
                Me.SendPropertyChanging
                Me._貨運公司 = value
                Me.SendPropertyChanged("貨運公司")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_查貨網址", DbType:="NVarChar(300)")>  _
    Public Property 查貨網址() As String
        Get
            Return Me._查貨網址
        End Get
        Set
            If (String.Equals(Me._查貨網址, value) = false) Then
                Me.SendPropertyChanging
                Me._查貨網址 = value
                Me.SendPropertyChanged("查貨網址")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' CanBeNull:=false here and on 應付月份, 客戶代號, 客戶簡稱 and 送貨方式 is declared only in the mapping; the
    ''' setter still accepts Nothing, and the not-null rule first applies when changes reach the
    ''' database.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")>  _
    Public Property 廠商簡稱() As String
        Get
            Return Me._廠商簡稱
        End Get
        Set
            If (String.Equals(Me._廠商簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._廠商簡稱 = value
                Me.SendPropertyChanged("廠商簡稱")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Byte matches TinyInt, so every value the setter can accept, 0 through 255, fits the column.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅別", DbType:="TinyInt NOT NULL")>  _
    Public Property 廠商稅別() As Byte
        Get
            Return Me._廠商稅別
        End Get
        Set
            If ((Me._廠商稅別 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._廠商稅別 = value
                Me.SendPropertyChanged("廠商稅別")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal(5,2) holds at most 999.99 with two decimals; the setter checks no range or scale, so
    ''' a larger or finer rate first meets the column's limits when changes are submitted.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商稅率", DbType:="Decimal(5,2) NOT NULL")>  _
    Public Property 廠商稅率() As Decimal
        Get
            Return Me._廠商稅率
        End Get
        Set
            ' Decimal = ignores trailing zeros, so assigning 1.50 over a stored 1.5 counts as no
            ' change and raises no events.
            If ((Me._廠商稅率 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._廠商稅率 = value
                Me.SendPropertyChanged("廠商稅率")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' A Char(4) column returns values padded with spaces to four characters, so a value written as
    ''' "11" reads back as "11  "; assigning "11" again after a reload then counts as a change in
    ''' the setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付月份", DbType:="Char(4) NOT NULL", CanBeNull:=false)>  _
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
    
    ''' <summary>
    ''' Char(2) pads the same way but allows NULL, so a loaded value is either Nothing or exactly
    ''' two characters long.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_應付年度", DbType:="Char(2)")>  _
    Public Property 應付年度() As String
        Get
            Return Me._應付年度
        End Get
        Set
            If (String.Equals(Me._應付年度, value) = false) Then
                Me.SendPropertyChanging
                Me._應付年度 = value
                Me.SendPropertyChanged("應付年度")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_運費", DbType:="Int NOT NULL")>  _
    Public Property 運費() As Integer
        Get
            Return Me._運費
        End Get
        Set
            If ((Me._運費 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._運費 = value
                Me.SendPropertyChanged("運費")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(50)")>  _
    Public Property 貨號() As String
        Get
            Return Me._貨號
        End Get
        Set
            If (String.Equals(Me._貨號, value) = false) Then
                Me.SendPropertyChanging
                Me._貨號 = value
                Me.SendPropertyChanged("貨號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_筆數", DbType:="Int NOT NULL")>  _
    Public Property 筆數() As Integer
        Get
            Return Me._筆數
        End Get
        Set
            If ((Me._筆數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._筆數 = value
                Me.SendPropertyChanged("筆數")
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Money keeps four decimal places, so any digits beyond the fourth that are set here do not
    ''' survive a save and reload.
    ''' </summary>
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
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶代號() As String
        Get
            Return Me._客戶代號
        End Get
        Set
            If (String.Equals(Me._客戶代號, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶代號 = value
                Me.SendPropertyChanged("客戶代號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=false)>  _
    Public Property 客戶簡稱() As String
        Get
            Return Me._客戶簡稱
        End Get
        Set
            If (String.Equals(Me._客戶簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._客戶簡稱 = value
                Me.SendPropertyChanged("客戶簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_早班車", DbType:="Bit NOT NULL")>  _
    Public Property 早班車() As Boolean
        Get
            Return Me._早班車
        End Get
        Set
            ' Boolean setters follow the same rule: assigning True over True raises nothing.
            If ((Me._早班車 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._早班車 = value
                Me.SendPropertyChanged("早班車")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="NVarChar(30) NOT NULL", CanBeNull:=false)>  _
    Public Property 送貨方式() As String
        Get
            Return Me._送貨方式
        End Get
        Set
            If (String.Equals(Me._送貨方式, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨方式 = value
                Me.SendPropertyChanged("送貨方式")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int NOT NULL")>  _
    Public Property X12序號() As Integer
        Get
            Return Me._X12序號
        End Get
        Set
            If ((Me._X12序號 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._X12序號 = value
                Me.SendPropertyChanged("X12序號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稱呼", DbType:="NVarChar(40)")>  _
    Public Property 稱呼() As String
        Get
            Return Me._稱呼
        End Get
        Set
            If (String.Equals(Me._稱呼, value) = false) Then
                Me.SendPropertyChanging
                Me._稱呼 = value
                Me.SendPropertyChanged("稱呼")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簡稱", DbType:="NVarChar(12)")>  _
    Public Property 簡稱() As String
        Get
            Return Me._簡稱
        End Get
        Set
            If (String.Equals(Me._簡稱, value) = false) Then
                Me.SendPropertyChanging
                Me._簡稱 = value
                Me.SendPropertyChanged("簡稱")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電話", DbType:="NVarChar(32)")>  _
    Public Property 電話() As String
        Get
            Return Me._電話
        End Get
        Set
            If (String.Equals(Me._電話, value) = false) Then
                Me.SendPropertyChanging
                Me._電話 = value
                Me.SendPropertyChanged("電話")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_傳真", DbType:="NVarChar(32)")>  _
    Public Property 傳真() As String
        Get
            Return Me._傳真
        End Get
        Set
            If (String.Equals(Me._傳真, value) = false) Then
                Me.SendPropertyChanging
                Me._傳真 = value
                Me.SendPropertyChanged("傳真")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_接洽人", DbType:="NVarChar(14)")>  _
    Public Property 接洽人() As String
        Get
            Return Me._接洽人
        End Get
        Set
            If (String.Equals(Me._接洽人, value) = false) Then
                Me.SendPropertyChanging
                Me._接洽人 = value
                Me.SendPropertyChanged("接洽人")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="VarChar(6)")>  _
    Public Property 郵遞區號() As String
        Get
            Return Me._郵遞區號
        End Get
        Set
            If (String.Equals(Me._郵遞區號, value) = false) Then
                Me.SendPropertyChanging
                Me._郵遞區號 = value
                Me.SendPropertyChanged("郵遞區號")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)")>  _
    Public Property 縣市鄉鎮() As String
        Get
            Return Me._縣市鄉鎮
        End Get
        Set
            If (String.Equals(Me._縣市鄉鎮, value) = false) Then
                Me.SendPropertyChanging
                Me._縣市鄉鎮 = value
                Me.SendPropertyChanged("縣市鄉鎮")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地址", DbType:="NVarChar(60)")>  _
    Public Property 送貨地址() As String
        Get
            Return Me._送貨地址
        End Get
        Set
            If (String.Equals(Me._送貨地址, value) = false) Then
                Me.SendPropertyChanging
                Me._送貨地址 = value
                Me.SendPropertyChanged("送貨地址")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已匯", DbType:="Bit NOT NULL")>  _
    Public Property 已匯() As Boolean
        Get
            Return Me._已匯
        End Get
        Set
            If ((Me._已匯 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._已匯 = value
                Me.SendPropertyChanged("已匯")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")>  _
    Public Property 件數() As Integer
        Get
            Return Me._件數
        End Get
        Set
            If ((Me._件數 = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._件數 = value
                Me.SendPropertyChanged("件數")
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(50)")>  _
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
    
    ''' <summary>
    ''' VB exposes the delegate behind each event as PropertyChangingEvent and PropertyChangedEvent,
    ''' which the two Send methods below test.
    ''' </summary>
    Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Overridable so a derived class can add work to every setter. It takes no name because it
    ''' always sends the shared empty-name arguments.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        ' Raises only when at least one handler is attached, so an object with no data context and
        ' no bindings costs only this check per change.
        If ((Not (Me.PropertyChangingEvent) Is Nothing)  _
                    = true) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub
    
    ''' <summary>
    ''' Each setter passes its own name as a string literal; renaming a property without also
    ''' changing its literal leaves listeners watching a name that never fires.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If ((Not (Me.PropertyChangedEvent) Is Nothing)  _
                    = true) Then
            ' Unlike the changing event, a new argument object is built on each call because it
            ' carries the specific property name.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Plain field defaulting to False. It has no Column attribute, so its value lives only in this
    ''' object and is never loaded or saved.
    ''' </summary>
    Private m_選 As Boolean = False
    ''' <summary>
    ''' Bindable(True) offers the property to designers for data binding. Its setter raises no
    ''' PropertyChanged, so a bound control is not told when code changes it, and changing it never
    ''' marks the row as edited.
    ''' </summary>
    <Bindable(True)> _
    Public Property 選() As Boolean
        Get
            Return m_選
        End Get
        Set(ByVal value As Boolean)
            m_選 = value
        End Set
    End Property
    ''' <summary>
    ''' Rebuilt on every read. A new FontEncoder is created and given the decimal text of 裝箱號碼 along
    ''' with 0 and False, and its result is returned unchanged; it is not mapped, so it is never
    ''' stored.
    ''' </summary>
    Public ReadOnly Property Code128() As String
        Get
            Dim Temp As New FontEncoder
            ' Integer.ToString gives plain digits, so a 裝箱號碼 of 1234 becomes "1234", the same text
            ' Code128數字 returns.
            Dim Data As String = 裝箱號碼.ToString
            Return Temp.Code128(Data, 0, False)
        End Get
    End Property
    ''' <summary>
    ''' Returns the same text that Code128 passes to the encoder, so 1234 gives "1234", and both
    ''' properties always reflect the current 裝箱號碼.
    ''' </summary>
    Public ReadOnly Property Code128數字() As String
        Get
            Dim Data As String = 裝箱號碼.ToString
            Return Data
        End Get
    End Property
End Class
End Namespace
