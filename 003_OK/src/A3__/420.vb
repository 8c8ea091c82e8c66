' Maps three database sources onto LINQ to SQL entity classes. VOP待出材料 reads rows of
' POrder.VOP待出材料, LX441產品材積 maps dbo.LX441產品材積, and VS1出貨工單件數 maps POrder.VS1出貨工單件數. Each column
' value lives in the private field named by its Storage argument, and code and data bindings read
' it through the public property. VOP待出材料 also carries unmapped, bindable properties for per-row
' selection and shipment input, and it derives the unshipped quantity and the consignee text from
' the loaded columns. The other two classes raise PropertyChanging before and PropertyChanged
' after each real change, the order that LINQ to SQL change tracking relies on.
Imports Vic
Namespace A3訂單

''' <summary>
''' No member of this class is marked IsPrimaryKey, so LINQ to SQL can query it but will refuse to
''' insert, update or delete its rows through a DataContext.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VOP待出材料")> _
Public Class VOP待出材料

  ''' <summary>
  ''' LINQ to SQL needs a parameterless constructor to build one instance per returned row. Nothing
  ''' is set up here, so every field starts at its type default until the row's values are stored.
  ''' </summary>
  Public Sub New()
    MyBase.New()
  End Sub

#Region " 資料庫欄位物件 "

  ''' <summary>
  ''' LINQ to SQL fills these fields directly, as named by each Storage argument. That means the
  ''' property setters below do not run while a row is loaded.
  ''' </summary>
  Private _O2序號 As Integer
  ''' <summary>
  ''' Columns declared without NOT NULL use Nullable(Of T) fields, so a database NULL arrives as an
  ''' empty value rather than zero.
  ''' </summary>
  Private _O1序號 As System.Nullable(Of Integer)
  ''' <summary>
  ''' TinyInt columns map to Byte, which limits these codes to the range 0 to 255.
  ''' </summary>
  Private _稅別 As Byte
  Private _發票方式 As Byte
  Private _送貨簽單 As Byte
  Private _結帳方式 As Byte
  Private _支付方式 As String
  Private _不印單價 As Boolean
  Private _客戶代號 As String
  Private _客戶簡稱 As String
  Private _訂單號碼 As String
  Private _X12簡稱 As String
  Private _訂單數量 As Integer
  Private _AX42序號 As System.Nullable(Of Integer)
  Private _A批號 As String
  ''' <summary>
  ''' 已出數量 is Decimal while 訂單數量 is Integer. Subtracting the two in 未出數量 therefore produces a
  ''' Decimal result.
  ''' </summary>
  Private _已出數量 As Decimal
  Private _備註 As String
  Private _X12序號 As System.Nullable(Of Integer)
  Private _送貨方式 As Integer
  Private _送貨名稱 As String
  ''' <summary>
  ''' 收貨人 casts this nullable byte to an enumeration, so its numeric values must match the members
  ''' of that enumeration.
  ''' </summary>
  Private _送貨地點 As System.Nullable(Of Byte)
  Private _訂單日期 As Date
  Private _單價 As Decimal
  ''' <summary>
  ''' 未出數量 uses this count to choose its formula: any value above 1 switches to the full ordered
  ''' quantity.
  ''' </summary>
  Private _分送多處 As Integer
  Private _工單編號 As String
  Private _狀態 As Integer
  Private _轉出 As System.Nullable(Of Boolean)
  Private _印出 As System.Nullable(Of Boolean)
  Private _預交日期 As System.Nullable(Of Date)
  Private _計價數量 As Integer
  Private _CM1序號 As System.Nullable(Of Integer)
  Private _料號 As String
  Private _品名規格 As String
  Private _分類 As String
  Private _分類2 As String
  Private _單位 As String
  Private _組件 As Boolean
  Private _MS1序號 As System.Nullable(Of Integer)
  Private _倉庫名稱 As String
  Private _庫存量 As Decimal

#End Region

#Region " 資料庫欄位 "

  ''' <summary>
  ''' This setter and every setter in this class only store a value that differs from the current
  ''' one. They raise no change events, so bound controls are not told when code edits a column.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int NOT NULL")> _
  Public Property O2序號() As Integer
    Get
      Return Me._O2序號
    End Get
    Set(ByVal value As Integer)
      ' Writing (a = b) = False is equivalent to a <> b.
      If ((Me._O2序號 = value) = False) Then
        Me._O2序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")> _
  Public Property O1序號() As System.Nullable(Of Integer)
    Get
      Return Me._O1序號
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      ' Nullable.Equals treats two empty values as equal, and an empty value as unequal to any
      ' filled one. Assigning Nothing over Nothing is therefore skipped, while Nothing over 5 is
      ' stored.
      If (Me._O1序號.Equals(value) = False) Then
        Me._O1序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt NOT NULL")> _
  Public Property 稅別() As Byte
    Get
      Return Me._稅別
    End Get
    Set(ByVal value As Byte)
      If ((Me._稅別 = value) = False) Then
        Me._稅別 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt NOT NULL")> _
  Public Property 發票方式() As Byte
    Get
      Return Me._發票方式
    End Get
    Set(ByVal value As Byte)
      If ((Me._發票方式 = value) = False) Then
        Me._發票方式 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨簽單", DbType:="TinyInt NOT NULL")> _
  Public Property 送貨簽單() As Byte
    Get
      Return Me._送貨簽單
    End Get
    Set(ByVal value As Byte)
      If ((Me._送貨簽單 = value) = False) Then
        Me._送貨簽單 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_結帳方式", DbType:="TinyInt NOT NULL")> _
  Public Property 結帳方式() As Byte
    Get
      Return Me._結帳方式
    End Get
    Set(ByVal value As Byte)
      If ((Me._結帳方式 = value) = False) Then
        Me._結帳方式 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_支付方式", DbType:="NVarChar(8)")> _
  Public Property 支付方式() As String
    Get
      Return Me._支付方式
    End Get
    Set(ByVal value As String)
      ' The shared String.Equals accepts Nothing on either side without throwing. It compares
      ' ordinally, so a change in letter case counts as a different value.
      If (String.Equals(Me._支付方式, value) = False) Then
        Me._支付方式 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit NOT NULL")> _
  Public Property 不印單價() As Boolean
    Get
      Return Me._不印單價
    End Get
    Set(ByVal value As Boolean)
      If ((Me._不印單價 = value) = False) Then
        Me._不印單價 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' The mapping declares this column NOT NULL with CanBeNull:=False. The VarChar(8) length limit
  ''' exists only in the database, because the setter checks neither null nor length.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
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

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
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

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30) NOT NULL", CanBeNull:=False)> _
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

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12簡稱", DbType:="NVarChar(12) NOT NULL", CanBeNull:=False)> _
  Public Property X12簡稱() As String
    Get
      Return Me._X12簡稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._X12簡稱, value) = False) Then
        Me._X12簡稱 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單數量", DbType:="Int NOT NULL")> _
  Public Property 訂單數量() As Integer
    Get
      Return Me._訂單數量
    End Get
    Set(ByVal value As Integer)
      If ((Me._訂單數量 = value) = False) Then
        Me._訂單數量 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")> _
  Public Property AX42序號() As System.Nullable(Of Integer)
    Get
      Return Me._AX42序號
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._AX42序號.Equals(value) = False) Then
        Me._AX42序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A批號", DbType:="NVarChar(30)")> _
  Public Property A批號() As String
    Get
      Return Me._A批號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._A批號, value) = False) Then
        Me._A批號 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' Decimal(38,4) keeps four decimal places, so the shipped quantity can be fractional even though
  ''' 訂單數量 is a whole number.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_已出數量", DbType:="Decimal(38,4) NOT NULL")> _
  Public Property 已出數量() As Decimal
    Get
      Return Me._已出數量
    End Get
    Set(ByVal value As Decimal)
      If ((Me._已出數量 = value) = False) Then
        Me._已出數量 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(200)")> _
  Public Property 備註() As String
    Get
      Return Me._備註
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._備註, value) = False) Then
        Me._備註 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X12序號", DbType:="Int")> _
  Public Property X12序號() As System.Nullable(Of Integer)
    Get
      Return Me._X12序號
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._X12序號.Equals(value) = False) Then
        Me._X12序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨方式", DbType:="Int NOT NULL")> _
  Public Property 送貨方式() As Integer
    Get
      Return Me._送貨方式
    End Get
    Set(ByVal value As Integer)
      If ((Me._送貨方式 = value) = False) Then
        Me._送貨方式 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨名稱", DbType:="NVarChar(20)")> _
  Public Property 送貨名稱() As String
    Get
      Return Me._送貨名稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._送貨名稱, value) = False) Then
        Me._送貨名稱 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_送貨地點", DbType:="TinyInt")> _
  Public Property 送貨地點() As System.Nullable(Of Byte)
    Get
      Return Me._送貨地點
    End Get
    Set(ByVal value As System.Nullable(Of Byte))
      If (Me._送貨地點.Equals(value) = False) Then
        Me._送貨地點 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' The SQL Date type stores no time of day, so loaded values carry midnight as their time part.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單日期", DbType:="Date NOT NULL")> _
  Public Property 訂單日期() As Date
    Get
      Return Me._訂單日期
    End Get
    Set(ByVal value As Date)
      If ((Me._訂單日期 = value) = False) Then
        Me._訂單日期 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' SmallMoney holds four decimal places within a range of roughly plus or minus 214,748, which is
  ''' narrower than the range a .NET Decimal can hold.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="SmallMoney NOT NULL")> _
  Public Property 單價() As Decimal
    Get
      Return Me._單價
    End Get
    Set(ByVal value As Decimal)
      If ((Me._單價 = value) = False) Then
        Me._單價 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分送多處", DbType:="Int NOT NULL")> _
  Public Property 分送多處() As Integer
    Get
      Return Me._分送多處
    End Get
    Set(ByVal value As Integer)
      If ((Me._分送多處 = value) = False) Then
        Me._分送多處 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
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

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int NOT NULL")> _
  Public Property 狀態() As Integer
    Get
      Return Me._狀態
    End Get
    Set(ByVal value As Integer)
      If ((Me._狀態 = value) = False) Then
        Me._狀態 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' A nullable Bit column gives three states: True, False, and empty when the database holds NULL.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_轉出", DbType:="Bit")> _
  Public Property 轉出() As System.Nullable(Of Boolean)
    Get
      Return Me._轉出
    End Get
    Set(ByVal value As System.Nullable(Of Boolean))
      If (Me._轉出.Equals(value) = False) Then
        Me._轉出 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印出", DbType:="Bit")> _
  Public Property 印出() As System.Nullable(Of Boolean)
    Get
      Return Me._印出
    End Get
    Set(ByVal value As System.Nullable(Of Boolean))
      If (Me._印出.Equals(value) = False) Then
        Me._印出 = value
      End If
    End Set
  End Property

  ''' <summary>
  ''' 預交日期 may be empty, unlike 訂單日期, so callers must check HasValue before reading Value.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date")> _
  Public Property 預交日期() As System.Nullable(Of Date)
    Get
      Return Me._預交日期
    End Get
    Set(ByVal value As System.Nullable(Of Date))
      If (Me._預交日期.Equals(value) = False) Then
        Me._預交日期 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Int NOT NULL")> _
  Public Property 計價數量() As Integer
    Get
      Return Me._計價數量
    End Get
    Set(ByVal value As Integer)
      If ((Me._計價數量 = value) = False) Then
        Me._計價數量 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CM1序號", DbType:="Int")> _
  Public Property CM1序號() As System.Nullable(Of Integer)
    Get
      Return Me._CM1序號
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._CM1序號.Equals(value) = False) Then
        Me._CM1序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_料號", DbType:="NVarChar(20)")> _
  Public Property 料號() As String
    Get
      Return Me._料號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._料號, value) = False) Then
        Me._料號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名規格", DbType:="NVarChar(60)")> _
  Public Property 品名規格() As String
    Get
      Return Me._品名規格
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._品名規格, value) = False) Then
        Me._品名規格 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類", DbType:="NVarChar(8)")> _
  Public Property 分類() As String
    Get
      Return Me._分類
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._分類, value) = False) Then
        Me._分類 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分類2", DbType:="NVarChar(8)")> _
  Public Property 分類2() As String
    Get
      Return Me._分類2
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._分類2, value) = False) Then
        Me._分類2 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")> _
  Public Property 單位() As String
    Get
      Return Me._單位
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._單位, value) = False) Then
        Me._單位 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_組件", DbType:="Bit NOT NULL")> _
  Public Property 組件() As Boolean
    Get
      Return Me._組件
    End Get
    Set(ByVal value As Boolean)
      If ((Me._組件 = value) = False) Then
        Me._組件 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS1序號", DbType:="Int")> _
  Public Property MS1序號() As System.Nullable(Of Integer)
    Get
      Return Me._MS1序號
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      If (Me._MS1序號.Equals(value) = False) Then
        Me._MS1序號 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_倉庫名稱", DbType:="NVarChar(30)")> _
  Public Property 倉庫名稱() As String
    Get
      Return Me._倉庫名稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._倉庫名稱, value) = False) Then
        Me._倉庫名稱 = value
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_庫存量", DbType:="Decimal(38,4) NOT NULL")> _
  Public Property 庫存量() As Decimal
    Get
      Return Me._庫存量
    End Get
    Set(ByVal value As Decimal)
      If ((Me._庫存量 = value) = False) Then
        Me._庫存量 = value
      End If
    End Set
  End Property

#End Region

#Region " 選取欄位 "

  ''' <summary>
  ''' These fields back properties that have no ColumnAttribute. LINQ to SQL therefore neither loads
  ''' nor saves them, and each instance built from a row starts with False and 0.
  ''' </summary>
  Private m_select As Boolean
  Private m_out, m_qty As Integer

  ''' <summary>
  ''' Bindable(True) offers the property for data binding. The setter stores every value without
  ''' comparing it and without raising any event.
  ''' </summary>
  <System.ComponentModel.Bindable(True)> _
  Public Property 選() As Boolean
    Get
      Return Me.m_select
    End Get
    Set(ByVal value As Boolean)
      Me.m_select = value
    End Set
  End Property

  ''' <summary>
  ''' The shipment quantity entered here is not checked against 未出數量 or 庫存量 anywhere in this class.
  ''' </summary>
  <System.ComponentModel.Bindable(True)> _
  Public Property 出貨數量() As Integer
    Get
      Return Me.m_out
    End Get
    Set(ByVal value As Integer)
      Me.m_out = value
    End Set
  End Property

  <System.ComponentModel.Bindable(True)> _
  Public Property 件數() As Integer
    Get
      Return Me.m_qty
    End Get
    Set(ByVal value As Integer)
      Me.m_qty = value
    End Set
  End Property

  ''' <summary>
  ''' The value is computed on each read from the loaded columns, so it follows any later change to
  ''' 訂單數量, 已出數量 or 分送多處.
  ''' </summary>
  <System.ComponentModel.Bindable(True)> _
  Public ReadOnly Property 未出數量() As Decimal
    Get
      ' Example: with 訂單數量 100 and 已出數量 30.5, a 分送多處 of 1 returns 69.5. A 分送多處 of 2 returns the
      ' full 100, because the shipped amount is not subtracted when the value is above 1.
      If Me._分送多處 > 1 Then
        Return Me._訂單數量
      Else
        Return Me._訂單數量 - Me._已出數量
      End If
    End Get
  End Property

  <System.ComponentModel.Bindable(True)> _
  Public ReadOnly Property 收貨人() As String
    Get
      ' Reading Value on an empty Nullable throws InvalidOperationException, so this property
      ' requires 送貨地點 to hold a value.
      Select Case CType(Me._送貨地點.Value, frm.A1.E1_送貨地點)
        Case frm.A1.E1_送貨地點.標準地址
          Return Me._客戶簡稱
        ' In VB a Case with no statements does not fall through to the next Case. Both this Case
        ' and the next leave the Select and reach the X12簡稱 return below.
        Case frm.A1.E1_送貨地點.同客戶代號
        Case frm.A1.E1_送貨地點.同工單代號
        Case frm.A1.E1_送貨地點.其他
          ' Enum.ToString returns the member name, so this branch yields the text "(其他)".
          Return "(" & frm.A1.E1_送貨地點.其他.ToString & ")"
      End Select
      ' Both empty Cases above end here, as does any value that matches no Case. The property
      ' returns whatever IsNull gives for X12簡稱 with an empty-string fallback argument.
      Return IsNull(Me.X12簡稱, "")
    End Get
  End Property

#End Region

End Class


''' <summary>
''' X42序號 is the primary key here, which lets a DataContext track instances of this class and write
''' changes back to dbo.LX441產品材積.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="dbo.LX441產品材積")> _
Public Class LX441產品材積
  Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


  ''' <summary>
  ''' Every setter in this class follows the same pattern: compare, raise PropertyChanging, store,
  ''' then raise PropertyChanged with the property's name. Equal values raise nothing.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
  Public Property X42序號() As Integer
    Get
      Return Me._X42序號
    End Get
    Set(ByVal value As Integer)
      If ((Me._X42序號 = value)  _
            = false) Then
        ' PropertyChanging must fire while the field still holds its old value. LINQ to SQL change
        ' tracking uses this signal to keep the original values before the entity changes.
        Me.SendPropertyChanging()
        Me._X42序號 = value
        ' This string must spell the property name exactly, because binding listeners use the name
        ' to find the property whose value changed.
        Me.SendPropertyChanged("X42序號")
      End If
    End Set
  End Property

  ''' <summary>
  ''' CanBeNull:=False together with NOT NULL marks this column as non-null in the mapping. The
  ''' NVarChar(50) length limit is enforced only by the database.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50) NOT NULL", CanBeNull:=false)> _
  Public Property 產品編號() As String
    Get
      Return Me._產品編號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._產品編號, value) = false) Then
        Me.SendPropertyChanging()
        Me._產品編號 = value
        Me.SendPropertyChanged("產品編號")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品品名", DbType:="NVarChar(100)")> _
  Public Property 產品品名() As String
    Get
      Return Me._產品品名
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._產品品名, value) = false) Then
        Me.SendPropertyChanging()
        Me._產品品名 = value
        Me.SendPropertyChanged("產品品名")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品分類", DbType:="NVarChar(16)")> _
  Public Property 產品分類() As String
    Get
      Return Me._產品分類
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._產品分類, value) = false) Then
        Me.SendPropertyChanging()
        Me._產品分類 = value
        Me.SendPropertyChanged("產品分類")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品型式", DbType:="NVarChar(16)")> _
  Public Property 產品型式() As String
    Get
      Return Me._產品型式
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._產品型式, value) = false) Then
        Me.SendPropertyChanging()
        Me._產品型式 = value
        Me.SendPropertyChanged("產品型式")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=false)> _
  Public Property 客戶代號() As String
    Get
      Return Me._客戶代號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._客戶代號, value) = false) Then
        Me.SendPropertyChanging()
        Me._客戶代號 = value
        Me.SendPropertyChanged("客戶代號")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶簡稱", DbType:="NVarChar(12)")> _
  Public Property 客戶簡稱() As String
    Get
      Return Me._客戶簡稱
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._客戶簡稱, value) = false) Then
        Me.SendPropertyChanging()
        Me._客戶簡稱 = value
        Me.SendPropertyChanged("客戶簡稱")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單模尺寸", DbType:="NVarChar(18)")> _
  Public Property 單模尺寸() As String
    Get
      Return Me._單模尺寸
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._單模尺寸, value) = false) Then
        Me.SendPropertyChanging()
        Me._單模尺寸 = value
        Me.SendPropertyChanged("單模尺寸")
      End If
    End Set
  End Property

  ''' <summary>
  ''' The SmallMoney weight and thickness columns map to Decimal and carry four decimal places.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單模重量", DbType:="SmallMoney NOT NULL")> _
  Public Property 單模重量() As Decimal
    Get
      Return Me._單模重量
    End Get
    Set(ByVal value As Decimal)
      If ((Me._單模重量 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._單模重量 = value
        Me.SendPropertyChanged("單模重量")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_面紙厚度", DbType:="SmallMoney NOT NULL")> _
  Public Property 面紙厚度() As Decimal
    Get
      Return Me._面紙厚度
    End Get
    Set(ByVal value As Decimal)
      If ((Me._面紙厚度 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._面紙厚度 = value
        Me.SendPropertyChanged("面紙厚度")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_浪紙厚度", DbType:="SmallMoney NOT NULL")> _
  Public Property 浪紙厚度() As Decimal
    Get
      Return Me._浪紙厚度
    End Get
    Set(ByVal value As Decimal)
      If ((Me._浪紙厚度 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._浪紙厚度 = value
        Me.SendPropertyChanged("浪紙厚度")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_誤差參數", DbType:="SmallMoney NOT NULL")> _
  Public Property 誤差參數() As Decimal
    Get
      Return Me._誤差參數
    End Get
    Set(ByVal value As Decimal)
      If ((Me._誤差參數 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._誤差參數 = value
        Me.SendPropertyChanged("誤差參數")
      End If
    End Set
  End Property

  ''' <summary>
  ''' 每件數量 is a whole number (Int NOT NULL), while 每件材積 beside it is a SmallMoney decimal.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每件數量", DbType:="Int NOT NULL")> _
  Public Property 每件數量() As Integer
    Get
      Return Me._每件數量
    End Get
    Set(ByVal value As Integer)
      If ((Me._每件數量 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._每件數量 = value
        Me.SendPropertyChanged("每件數量")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_每件材積", DbType:="SmallMoney NOT NULL")> _
  Public Property 每件材積() As Decimal
    Get
      Return Me._每件材積
    End Get
    Set(ByVal value As Decimal)
      If ((Me._每件材積 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._每件材積 = value
        Me.SendPropertyChanged("每件材積")
      End If
    End Set
  End Property

  ''' <summary>
  ''' VB allows fields to be declared after the properties that use them. Each field name must still
  ''' match the Storage value in its ColumnAttribute, or the mapping fails.
  ''' </summary>
  Private _X42序號 As Integer
  Private _產品編號 As String
  Private _產品品名 As String
  Private _產品分類 As String
  Private _產品型式 As String
  Private _客戶代號 As String
  Private _客戶簡稱 As String
  Private _單模尺寸 As String
  Private _單模重量 As Decimal
  Private _面紙厚度 As Decimal
  Private _浪紙厚度 As Decimal
  Private _誤差參數 As Decimal
  Private _每件數量 As Integer
  Private _每件材積 As Decimal


  ''' <summary>
  ''' VB creates a hidden PropertyChangingEvent field for this event, and SendPropertyChanging tests
  ''' that field before raising.
  ''' </summary>
  Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

  Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

  ''' <summary>
  ''' A single shared instance with an empty property name is reused for every PropertyChanging
  ''' raise. Listeners therefore learn that something will change, but not which property.
  ''' </summary>
  Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

  ''' <summary>
  ''' Overridable lets a subclass intercept or extend the pre-change signal that every setter sends.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanging()
    ' The test skips the raise when no handler is attached. RaiseEvent alone would also do nothing
    ' in that case.
    If ((Me.PropertyChangingEvent Is Nothing)  _
            = false) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub

  ''' <summary>
  ''' Each setter passes its own property name here. The name travels unchanged into the event
  ''' arguments.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
    If ((Me.PropertyChangedEvent Is Nothing)  _
            = false) Then
      ' New event arguments are created for each change because they carry the property name. The
      ' Nothing test above avoids creating them when nobody is listening.
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End If
  End Sub

End Class

''' <summary>
''' This class maps rows of POrder.VS1出貨工單件數 and follows the same notification pattern as LX441產品材積.
''' </summary>
<System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VS1出貨工單件數")> _
Public Class VS1出貨工單件數
  Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged


  ''' <summary>
  ''' 出貨單號 is the only member marked IsPrimaryKey, so LINQ to SQL identifies and tracks rows by this
  ''' number alone.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int NOT NULL", IsPrimaryKey:=true)> _
  Public Property 出貨單號() As Integer
    Get
      Return Me._出貨單號
    End Get
    Set(ByVal value As Integer)
      If ((Me._出貨單號 = value)  _
            = false) Then
        Me.SendPropertyChanging()
        Me._出貨單號 = value
        Me.SendPropertyChanged("出貨單號")
      End If
    End Set
  End Property

  ''' <summary>
  ''' 工單編號 is nullable here (VarChar(12) without NOT NULL), while the column of the same name in
  ''' VOP待出材料 is NOT NULL.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12)")> _
  Public Property 工單編號() As String
    Get
      Return Me._工單編號
    End Get
    Set(ByVal value As String)
      If (String.Equals(Me._工單編號, value) = false) Then
        Me.SendPropertyChanging()
        Me._工單編號 = value
        Me.SendPropertyChanged("工單編號")
      End If
    End Set
  End Property

  ''' <summary>
  ''' 件數, 公斤 and 材數 are all nullable, so a row may carry no value for them. Callers must check
  ''' HasValue before doing arithmetic.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int")> _
  Public Property 件數() As System.Nullable(Of Integer)
    Get
      Return Me._件數
    End Get
    Set(ByVal value As System.Nullable(Of Integer))
      ' As in the other nullable setters, assigning Nothing over an empty value raises no events.
      If (Me._件數.Equals(value) = false) Then
        Me.SendPropertyChanging()
        Me._件數 = value
        Me.SendPropertyChanged("件數")
      End If
    End Set
  End Property

  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公斤", DbType:="Decimal(38,4)")> _
  Public Property 公斤() As System.Nullable(Of Decimal)
    Get
      Return Me._公斤
    End Get
    Set(ByVal value As System.Nullable(Of Decimal))
      If (Me._公斤.Equals(value) = false) Then
        Me.SendPropertyChanging()
        Me._公斤 = value
        Me.SendPropertyChanged("公斤")
      End If
    End Set
  End Property

  ''' <summary>
  ''' The Money column maps to Nullable(Of Decimal) with four decimal places.
  ''' </summary>
  <System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材數", DbType:="Money")> _
  Public Property 材數() As System.Nullable(Of Decimal)
    Get
      Return Me._材數
    End Get
    Set(ByVal value As System.Nullable(Of Decimal))
      If (Me._材數.Equals(value) = false) Then
        Me.SendPropertyChanging()
        Me._材數 = value
        Me.SendPropertyChanged("材數")
      End If
    End Set
  End Property

  ''' <summary>
  ''' These field names match the Storage values of the five ColumnAttributes above.
  ''' </summary>
  Private _出貨單號 As Integer
  Private _工單編號 As String
  Private _件數 As System.Nullable(Of Integer)
  Private _公斤 As System.Nullable(Of Decimal)
  Private _材數 As System.Nullable(Of Decimal)


  Public Event PropertyChanging(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangingEventArgs) Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

  Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.ComponentModel.PropertyChangedEventArgs) Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

  ''' <summary>
  ''' This class keeps its own shared empty-name PropertyChangingEventArgs, separate from the one in
  ''' LX441產品材積.
  ''' </summary>
  Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

  ''' <summary>
  ''' Raising PropertyChanging before each setter stores its value lets a change tracker record the
  ''' original values before the change.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanging()
    If ((Me.PropertyChangingEvent Is Nothing)  _
            = false) Then
      RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
    End If
  End Sub

  ''' <summary>
  ''' Derived classes can override this to react to each committed change by property name.
  ''' </summary>
  Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
    If ((Me.PropertyChangedEvent Is Nothing)  _
            = false) Then
      RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End If
  End Sub

End Class

End Namespace
