' Maps each row of the POrder.VS2出貨明細 table to an object that LINQ to SQL can load, track and
' save. Each column is a private field named in its ColumnAttribute plus a property whose setter
' does nothing on an equal value and otherwise raises PropertyChanging, writes the field, then
' raises PropertyChanged. Two foreign-key references, to VS1出貨單 through 出貨單號 and to VO訂單明細 through
' O2序號, keep their key fields and the parents' db出貨明細V collections in step. A child set of O3B另計費用
' rows, joined on O2序號, sets each item's back reference as items are added or removed.
Imports System.ComponentModel
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

Namespace A3訂單

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="POrder.VS2出貨明細")>
    Partial Public Class VS2出貨明細
        Implements INotifyPropertyChanged, INotifyPropertyChanging

        ''' <summary>
        ''' Backing fields, one per mapped column; because each ColumnAttribute names its field as
        ''' Storage, LINQ to SQL writes these fields directly when it materializes a row, so loading
        ''' raises no change events and runs no setter checks.
        ''' </summary>
        Private _序 As Integer
        ''' <summary>
        ''' Columns declared without NOT NULL use Nullable types so a database NULL maps to Nothing;
        ''' NOT NULL columns use plain value types, which start at 0 or False on a new object.
        ''' </summary>
        Private _出貨單號 As System.Nullable(Of Integer)
        Private _訂單號碼 As String
        Private _順序 As System.Nullable(Of Integer)
        Private _O1序號 As System.Nullable(Of Integer)
        Private _O2序號 As System.Nullable(Of Integer)
        Private _MS3序號 As System.Nullable(Of Integer)
        ''' <summary>
        ''' Decimal(14,4) column: values with more than four decimal places are rounded by the
        ''' database when saved, not by this class.
        ''' </summary>
        Private _數量 As Decimal
        Private _理貨人員 As System.Nullable(Of Integer)
        Private _理貨時間 As System.Nullable(Of Date)
        Private _備註 As String
        Private _品名 As String
        Private _單價 As System.Nullable(Of Decimal)
        Private _O2數量 As System.Nullable(Of Integer)
        Private _單位 As String
        Private _不印單價 As System.Nullable(Of Boolean)
        Private _O2說明 As String
        Private _O2備註 As String
        Private _B免運費 As System.Nullable(Of Boolean)
        ''' <summary>
        ''' 金額 and O3金額 are NOT NULL and are the two values summed by 小計 in the other part of this
        ''' class; the nullable O2金額 is not part of that sum.
        ''' </summary>
        Private _金額 As Decimal
        Private _O2金額 As System.Nullable(Of Decimal)
        Private _O3金額 As Decimal
        Private _會員等級 As System.Nullable(Of Integer)
        ''' <summary>
        ''' Raw TinyInt code; 稅別E and 稅額 in the other part of this class read it through
        ''' Vic.Func.EnumParse.
        ''' </summary>
        Private _稅別 As System.Nullable(Of Byte)
        Private _發票方式 As System.Nullable(Of Byte)
        Private _等級代碼 As String
        Private _等級名稱 As String
        Private _是否會員 As System.Nullable(Of Boolean)
        Private _加工免費 As System.Nullable(Of Boolean)
        Private _啟用超額 As System.Nullable(Of Boolean)
        Private _超額提醒 As System.Nullable(Of Integer)
        Private _超額鎖定 As System.Nullable(Of Integer)
        Private _提醒文字 As String
        Private _出貨備註 As String
        Private _業務姓名 As String
        Private _助理姓名 As String
        Private _摘要 As String
        Private _AX42序號 As System.Nullable(Of Integer)
        Private _BPP序號 As System.Nullable(Of Integer)
        Private _B模數 As System.Nullable(Of Integer)
        Private _CM1序號 As System.Nullable(Of Integer)
        Private _C尺寸 As String
        Private _C才數 As System.Nullable(Of Integer)
        Private _D急件 As System.Nullable(Of Boolean)
        Private _DPW序號 As System.Nullable(Of Integer)
        Private _DC1序號 As System.Nullable(Of Integer)
        Private _狀態 As System.Nullable(Of Integer)
        Private _補做 As System.Nullable(Of Boolean)
        Private _作廢 As System.Nullable(Of Boolean)
        Private _計價數量 As Decimal
        Private _出庫序號 As Integer
        Private _件數 As Integer
        Private _產品編號 As String
        Private _發票號碼 As String
        Private _貨號 As String
        Private _公斤 As Decimal
        Private _A批號 As String
        Private _材數 As Decimal
        Private _計價單價 As Decimal
        Private _出貨順序 As Long
        Private _累計請款 As System.Nullable(Of Integer)
        Private _累計出貨 As System.Nullable(Of Integer)
        ''' <summary>
        ''' Child rows of O3B另計費用 matched on O2序號; created once in the constructor and never
        ''' replaced, only refilled through Assign.
        ''' </summary>
        Private _db另計費用 As EntitySet(Of O3B另計費用)
        ''' <summary>
        ''' Wrapper for the parent VS1出貨單; HasLoadedOrAssignedValue on it decides whether 出貨單號 may
        ''' still be set directly.
        ''' </summary>
        Private _v出貨單V As EntityRef(Of VS1出貨單)
        ''' <summary>
        ''' Wrapper for the parent VO訂單明細; while it has a loaded or assigned value, O2序號 cannot be
        ''' set directly.
        ''' </summary>
        Private _v訂單明細V As EntityRef(Of VO訂單明細)

        ''' <summary>
        ''' One shared instance with an empty property name is reused for every PropertyChanging
        ''' event, so listeners learn only that this row is about to change, not which property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As New PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Runs for rows created in code and for rows materialized by LINQ to SQL, so the child set
        ''' and its callbacks exist before any field is filled.
        ''' </summary>
        Public Sub New()
            ' The two callbacks run whenever an O3B另計費用 is added to or removed from this set,
            ' keeping the child's v出貨明細V reference pointing at this row or cleared.
            Me._db另計費用 = New EntitySet(Of O3B另計費用)(AddressOf Me.attach_db另計費用, AddressOf Me.detach_db另計費用)
            ' Starts each reference as the default EntityRef, which is neither loaded nor
            ' assigned, so the foreign-key setters below accept a key until a parent is attached
            ' or loaded.
            Me._v出貨單V = CType(Nothing, EntityRef(Of VS1出貨單))
            Me._v訂單明細V = CType(Nothing, EntityRef(Of VO訂單明細))
        End Sub
        ''' <summary>
        ''' Primary key; it is not marked as database-generated, so the value held here is what gets
        ''' inserted. No column sets UpdateCheck, so under the LINQ to SQL default every column
        ''' takes part in the optimistic-concurrency check on update.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", DbType:="Int NOT NULL", IsPrimaryKey:=True)>
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set(ByVal value As Integer)
                ' Non-nullable value types compare with =; an equal value returns without events,
                ' so reassigning the same number does not mark the row as modified.
                If ((Me._序 = value) _
                            = False) Then
                    ' Must come before the write: LINQ to SQL keeps the original values when
                    ' PropertyChanging fires, and a write without it would leave the change
                    ' undetected at submit.
                    Me.SendPropertyChanging()
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Foreign key to VS1出貨單.出貨單號; see v出貨單V, which also writes this field.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨單號", DbType:="Int")>
        Public Property 出貨單號() As System.Nullable(Of Integer)
            Get
                Return Me._出貨單號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                ' Nullable.Equals treats two Nothing values as equal and Nothing versus a number
                ' as unequal; a plain = on Nullable would yield Nothing instead of False or True.
                If (Me._出貨單號.Equals(value) = False) Then
                    ' Once the parent reference is loaded or assigned the key may change only
                    ' through v出貨單V, which keeps the object link and the key in step; direct
                    ' assignment then throws ForeignKeyReferenceAlreadyHasValueException.
                    If Me._v出貨單V.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._出貨單號 = value
                    Me.SendPropertyChanged("出貨單號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar, not NVarChar, unlike most text columns here; the setter does not check length,
        ''' so the 30-character limit is met only when the row is saved.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="VarChar(30)")>
        Public Property 訂單號碼() As String
            Get
                Return Me._訂單號碼
            End Get
            Set(ByVal value As String)
                ' Shared String.Equals accepts Nothing on either side and compares ordinally, so
                ' Nothing and an empty string count as different and case changes count as
                ' changes.
                If (String.Equals(Me._訂單號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單號碼 = value
                    Me.SendPropertyChanged("訂單號碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_順序", DbType:="Int")>
        Public Property 順序() As System.Nullable(Of Integer)
            Get
                Return Me._順序
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._順序.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._順序 = value
                    Me.SendPropertyChanged("順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain Int column with no association, so unlike O2序號 it can always be set directly.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O1序號", DbType:="Int")>
        Public Property O1序號() As System.Nullable(Of Integer)
            Get
                Return Me._O1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._O1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O1序號 = value
                    Me.SendPropertyChanged("O1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' O2序號 serves as the foreign key to VO訂單明細 and as the join key for db另計費用; changing it
        ''' moves which O3B另計費用 rows that association matches.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2序號", DbType:="Int")>
        Public Property O2序號() As System.Nullable(Of Integer)
            Get
                Return Me._O2序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._O2序號.Equals(value) = False) Then
                    ' Same guard as 出貨單號: once v訂單明細V is loaded or assigned, this key must be
                    ' changed through that property.
                    If Me._v訂單明細V.HasLoadedOrAssignedValue Then
                        Throw New System.Data.Linq.ForeignKeyReferenceAlreadyHasValueException()
                    End If
                    Me.SendPropertyChanging()
                    Me._O2序號 = value
                    Me.SendPropertyChanged("O2序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Plain nullable Int; no association is declared on it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MS3序號", DbType:="Int")>
        Public Property MS3序號() As System.Nullable(Of Integer)
            Get
                Return Me._MS3序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._MS3序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._MS3序號 = value
                    Me.SendPropertyChanged("MS3序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Quantity column is NOT NULL, so a new object starts at 0 here rather than Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="Decimal(14,4) NOT NULL")>
        Public Property 數量() As Decimal
            Get
                Return Me._數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int; Nothing is stored as database NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨人員", DbType:="Int")>
        Public Property 理貨人員() As System.Nullable(Of Integer)
            Get
                Return Me._理貨人員
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._理貨人員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._理貨人員 = value
                    Me.SendPropertyChanged("理貨人員")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps minutes only, so seconds in the assigned Date are rounded away on
        ''' save and differ from the value read back.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_理貨時間", DbType:="SmallDateTime")>
        Public Property 理貨時間() As System.Nullable(Of Date)
            Get
                Return Me._理貨時間
            End Get
            Set(ByVal value As System.Nullable(Of Date))
                If (Me._理貨時間.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._理貨時間 = value
                    Me.SendPropertyChanged("理貨時間")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(60); length is not checked by the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(60)")>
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_品名", DbType:="NVarChar(100)")>
        Public Property 品名() As String
            Get
                Return Me._品名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._品名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._品名 = value
                    Me.SendPropertyChanged("品名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Money column mapped to Nullable(Of Decimal), so Nothing and 0 are distinct values;
        ''' compare 計價單價, which is NOT NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單價", DbType:="Money")>
        Public Property 單價() As System.Nullable(Of Decimal)
            Get
                Return Me._單價
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._單價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._單價 = value
                    Me.SendPropertyChanged("單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int, whereas 數量 is Decimal(14,4); fractional values cannot be held here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2數量", DbType:="Int")>
        Public Property O2數量() As System.Nullable(Of Integer)
            Get
                Return Me._O2數量
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._O2數量.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2數量 = value
                    Me.SendPropertyChanged("O2數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(4); longer text is not rejected by the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_單位", DbType:="NVarChar(4)")>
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
        ''' Bit column mapped to Nullable(Of Boolean), so it has three states: True, False and
        ''' Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_不印單價", DbType:="Bit")>
        Public Property 不印單價() As System.Nullable(Of Boolean)
            Get
                Return Me._不印單價
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._不印單價.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._不印單價 = value
                    Me.SendPropertyChanged("不印單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX) has no length limit, unlike the other text columns.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2說明", DbType:="NVarChar(MAX)")>
        Public Property O2說明() As String
            Get
                Return Me._O2說明
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._O2說明, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2說明 = value
                    Me.SendPropertyChanged("O2說明")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(MAX), same as O2說明.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2備註", DbType:="NVarChar(MAX)")>
        Public Property O2備註() As String
            Get
                Return Me._O2備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._O2備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2備註 = value
                    Me.SendPropertyChanged("O2備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit; Nothing is stored as NULL, not as False.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B免運費", DbType:="Bit")>
        Public Property B免運費() As System.Nullable(Of Boolean)
            Get
                Return Me._B免運費
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._B免運費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B免運費 = value
                    Me.SendPropertyChanged("B免運費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Money; one of the two terms of 小計.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_金額", DbType:="Money NOT NULL")>
        Public Property 金額() As Decimal
            Get
                Return Me._金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._金額 = value
                    Me.SendPropertyChanged("金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Money; it is not used by 小計 or 稅額.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O2金額", DbType:="Money")>
        Public Property O2金額() As System.Nullable(Of Decimal)
            Get
                Return Me._O2金額
            End Get
            Set(ByVal value As System.Nullable(Of Decimal))
                If (Me._O2金額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._O2金額 = value
                    Me.SendPropertyChanged("O2金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Money; the second term of 小計.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_O3金額", DbType:="Money NOT NULL")>
        Public Property O3金額() As Decimal
            Get
                Return Me._O3金額
            End Get
            Set(ByVal value As Decimal)
                If ((Me._O3金額 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._O3金額 = value
                    Me.SendPropertyChanged("O3金額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int column with no association declared.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_會員等級", DbType:="Int")>
        Public Property 會員等級() As System.Nullable(Of Integer)
            Get
                Return Me._會員等級
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._會員等級.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._會員等級 = value
                    Me.SendPropertyChanged("會員等級")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt stored as Nullable(Of Byte); 稅別E converts it, and reading 稅別E while this is
        ''' Nothing throws.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_稅別", DbType:="TinyInt")>
        Public Property 稅別() As System.Nullable(Of Byte)
            Get
                Return Me._稅別
            End Get
            Set(ByVal value As System.Nullable(Of Byte))
                If (Me._稅別.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._稅別 = value
                    Me.SendPropertyChanged("稅別")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt read by 發票方式E in the other part of this class; the same Nothing rule applies.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票方式", DbType:="TinyInt")>
        Public Property 發票方式() As System.Nullable(Of Byte)
            Get
                Return Me._發票方式
            End Get
            Set(ByVal value As System.Nullable(Of Byte))
                If (Me._發票方式.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票方式 = value
                    Me.SendPropertyChanged("發票方式")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(4), next to the NVarChar(8) 等級名稱.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級代碼", DbType:="NVarChar(4)")>
        Public Property 等級代碼() As String
            Get
                Return Me._等級代碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._等級代碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._等級代碼 = value
                    Me.SendPropertyChanged("等級代碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_等級名稱", DbType:="NVarChar(8)")>
        Public Property 等級名稱() As String
            Get
                Return Me._等級名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._等級名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._等級名稱 = value
                    Me.SendPropertyChanged("等級名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit with three states.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_是否會員", DbType:="Bit")>
        Public Property 是否會員() As System.Nullable(Of Boolean)
            Get
                Return Me._是否會員
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._是否會員.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._是否會員 = value
                    Me.SendPropertyChanged("是否會員")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_加工免費", DbType:="Bit")>
        Public Property 加工免費() As System.Nullable(Of Boolean)
            Get
                Return Me._加工免費
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._加工免費.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._加工免費 = value
                    Me.SendPropertyChanged("加工免費")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit; the setter does not tie it to 超額提醒 or 超額鎖定.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_啟用超額", DbType:="Bit")>
        Public Property 啟用超額() As System.Nullable(Of Boolean)
            Get
                Return Me._啟用超額
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._啟用超額.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._啟用超額 = value
                    Me.SendPropertyChanged("啟用超額")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int; no range is checked here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額提醒", DbType:="Int")>
        Public Property 超額提醒() As System.Nullable(Of Integer)
            Get
                Return Me._超額提醒
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._超額提醒.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._超額提醒 = value
                    Me.SendPropertyChanged("超額提醒")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int, independent of 超額提醒 in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_超額鎖定", DbType:="Int")>
        Public Property 超額鎖定() As System.Nullable(Of Integer)
            Get
                Return Me._超額鎖定
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._超額鎖定.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._超額鎖定 = value
                    Me.SendPropertyChanged("超額鎖定")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(100).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_提醒文字", DbType:="NVarChar(100)")>
        Public Property 提醒文字() As String
            Get
                Return Me._提醒文字
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._提醒文字, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._提醒文字 = value
                    Me.SendPropertyChanged("提醒文字")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(500), the longest bounded text column here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨備註", DbType:="NVarChar(500)")>
        Public Property 出貨備註() As String
            Get
                Return Me._出貨備註
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._出貨備註, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨備註 = value
                    Me.SendPropertyChanged("出貨備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_業務姓名", DbType:="NVarChar(12)")>
        Public Property 業務姓名() As String
            Get
                Return Me._業務姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._業務姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._業務姓名 = value
                    Me.SendPropertyChanged("業務姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(12), same size as 業務姓名.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_助理姓名", DbType:="NVarChar(12)")>
        Public Property 助理姓名() As String
            Get
                Return Me._助理姓名
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._助理姓名, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._助理姓名 = value
                    Me.SendPropertyChanged("助理姓名")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(200).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(200)")>
        Public Property 摘要() As String
            Get
                Return Me._摘要
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._摘要, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._摘要 = value
                    Me.SendPropertyChanged("摘要")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int with no association declared.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_AX42序號", DbType:="Int")>
        Public Property AX42序號() As System.Nullable(Of Integer)
            Get
                Return Me._AX42序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._AX42序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._AX42序號 = value
                    Me.SendPropertyChanged("AX42序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BPP序號", DbType:="Int")>
        Public Property BPP序號() As System.Nullable(Of Integer)
            Get
                Return Me._BPP序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._BPP序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._BPP序號 = value
                    Me.SendPropertyChanged("BPP序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int with no association declared.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_B模數", DbType:="Int")>
        Public Property B模數() As System.Nullable(Of Integer)
            Get
                Return Me._B模數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._B模數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._B模數 = value
                    Me.SendPropertyChanged("B模數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CM1序號", DbType:="Int")>
        Public Property CM1序號() As System.Nullable(Of Integer)
            Get
                Return Me._CM1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._CM1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._CM1序號 = value
                    Me.SendPropertyChanged("CM1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(18).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C尺寸", DbType:="NVarChar(18)")>
        Public Property C尺寸() As String
            Get
                Return Me._C尺寸
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._C尺寸, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C尺寸 = value
                    Me.SendPropertyChanged("C尺寸")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int, whereas 材數 is a NOT NULL Money column.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_C才數", DbType:="Int")>
        Public Property C才數() As System.Nullable(Of Integer)
            Get
                Return Me._C才數
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._C才數.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._C才數 = value
                    Me.SendPropertyChanged("C才數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit with three states.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D急件", DbType:="Bit")>
        Public Property D急件() As System.Nullable(Of Boolean)
            Get
                Return Me._D急件
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._D急件.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._D急件 = value
                    Me.SendPropertyChanged("D急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DPW序號", DbType:="Int")>
        Public Property DPW序號() As System.Nullable(Of Integer)
            Get
                Return Me._DPW序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DPW序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DPW序號 = value
                    Me.SendPropertyChanged("DPW序號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DC1序號", DbType:="Int")>
        Public Property DC1序號() As System.Nullable(Of Integer)
            Get
                Return Me._DC1序號
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._DC1序號.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._DC1序號 = value
                    Me.SendPropertyChanged("DC1序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int; no allowed set of values is enforced by the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_狀態", DbType:="Int")>
        Public Property 狀態() As System.Nullable(Of Integer)
            Get
                Return Me._狀態
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._狀態.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._狀態 = value
                    Me.SendPropertyChanged("狀態")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit with three states.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_補做", DbType:="Bit")>
        Public Property 補做() As System.Nullable(Of Boolean)
            Get
                Return Me._補做
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._補做.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._補做 = value
                    Me.SendPropertyChanged("補做")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Bit with three states.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_作廢", DbType:="Bit")>
        Public Property 作廢() As System.Nullable(Of Boolean)
            Get
                Return Me._作廢
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                If (Me._作廢.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._作廢 = value
                    Me.SendPropertyChanged("作廢")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Decimal(14,4), kept apart from 數量; neither setter updates the other.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價數量", DbType:="Decimal(14,4) NOT NULL")>
        Public Property 計價數量() As Decimal
            Get
                Return Me._計價數量
            End Get
            Set(ByVal value As Decimal)
                If ((Me._計價數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價數量 = value
                    Me.SendPropertyChanged("計價數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Int with no association; a new object holds 0 until it is set.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出庫序號", DbType:="Int NOT NULL")>
        Public Property 出庫序號() As Integer
            Get
                Return Me._出庫序號
            End Get
            Set(ByVal value As Integer)
                If ((Me._出庫序號 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出庫序號 = value
                    Me.SendPropertyChanged("出庫序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Int; starts at 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_件數", DbType:="Int NOT NULL")>
        Public Property 件數() As Integer
            Get
                Return Me._件數
            End Get
            Set(ByVal value As Integer)
                If ((Me._件數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._件數 = value
                    Me.SendPropertyChanged("件數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_產品編號", DbType:="NVarChar(50)")>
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

        ''' <summary>
        ''' VarChar(20), a non-Unicode column like 訂單號碼.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_發票號碼", DbType:="VarChar(20)")>
        Public Property 發票號碼() As String
            Get
                Return Me._發票號碼
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._發票號碼, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._發票號碼 = value
                    Me.SendPropertyChanged("發票號碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_貨號", DbType:="NVarChar(20)")>
        Public Property 貨號() As String
            Get
                Return Me._貨號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._貨號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._貨號 = value
                    Me.SendPropertyChanged("貨號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Decimal(14,4).
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_公斤", DbType:="Decimal(14,4) NOT NULL")>
        Public Property 公斤() As Decimal
            Get
                Return Me._公斤
            End Get
            Set(ByVal value As Decimal)
                If ((Me._公斤 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._公斤 = value
                    Me.SendPropertyChanged("公斤")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_A批號", DbType:="NVarChar(30)")>
        Public Property A批號() As String
            Get
                Return Me._A批號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._A批號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._A批號 = value
                    Me.SendPropertyChanged("A批號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Money column held as Decimal.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_材數", DbType:="Money NOT NULL")>
        Public Property 材數() As Decimal
            Get
                Return Me._材數
            End Get
            Set(ByVal value As Decimal)
                If ((Me._材數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._材數 = value
                    Me.SendPropertyChanged("材數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL Money; compare the nullable 單價.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_計價單價", DbType:="Money NOT NULL")>
        Public Property 計價單價() As Decimal
            Get
                Return Me._計價單價
            End Get
            Set(ByVal value As Decimal)
                If ((Me._計價單價 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._計價單價 = value
                    Me.SendPropertyChanged("計價單價")
                End If
            End Set
        End Property

        ''' <summary>
        ''' BigInt maps to Long; a new object starts at 0.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出貨順序", DbType:="BigInt NOT NULL")>
        Public Property 出貨順序() As Long
            Get
                Return Me._出貨順序
            End Get
            Set(ByVal value As Long)
                If ((Me._出貨順序 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._出貨順序 = value
                    Me.SendPropertyChanged("出貨順序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nullable Int with no link to other columns in this class.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計請款", DbType:="Int")>
        Public Property 累計請款() As System.Nullable(Of Integer)
            Get
                Return Me._累計請款
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._累計請款.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._累計請款 = value
                    Me.SendPropertyChanged("累計請款")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_累計出貨", DbType:="Int")>
        Public Property 累計出貨() As System.Nullable(Of Integer)
            Get
                Return Me._累計出貨
            End Get
            Set(ByVal value As System.Nullable(Of Integer))
                If (Me._累計出貨.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._累計出貨 = value
                    Me.SendPropertyChanged("累計出貨")
                End If
            End Set
        End Property

        ''' <summary>
        ''' One-to-many link with no IsForeignKey: this row's O2序號 matches each O3B另計費用's O2序號, and
        ''' the EntitySet loads its members on first access when the row is attached to a
        ''' DataContext.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VS2出貨明細_O3B另計費用", Storage:="_db另計費用", ThisKey:="O2序號", OtherKey:="O2序號")>
        Public Property db另計費用() As EntitySet(Of O3B另計費用)
            Get
                Return Me._db另計費用
            End Get
            Set(ByVal value As EntitySet(Of O3B另計費用))
                ' Assign copies the given items into the existing set instead of replacing it, so
                ' the set instance and its attach and detach callbacks stay in place.
                Me._db另計費用.Assign(value)
            End Set
        End Property

        ''' <summary>
        ''' Many-to-one link to the header: ThisKey 出貨單號 on this row refers to 出貨單號 on VS1出貨單.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VS1出貨單_VS2出貨明細", Storage:="_v出貨單V", ThisKey:="出貨單號", OtherKey:="出貨單號", IsForeignKey:=True)>
        Public Property v出貨單V() As VS1出貨單
            Get
                Return Me._v出貨單V.Entity
            End Get
            Set(ByVal value As VS1出貨單)
                ' The old parent is kept so this row can be taken out of its db出貨明細V collection
                ' before joining the new one.
                Dim previousValue As VS1出貨單 = Me._v出貨單V.Entity
                ' The second test lets even a Nothing-to-Nothing assignment through while the
                ' reference is unloaded, which marks it as assigned and blocks later direct writes
                ' to 出貨單號.
                If ((Object.Equals(previousValue, value) _
                            = False) _
                            OrElse (Me._v出貨單V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Clearing Entity before Remove matters: if Remove calls back into this setter
                    ' with Nothing, the values now compare equal and the call returns at once
                    ' instead of looping.
                    If (Not (previousValue) Is Nothing) Then
                        Me._v出貨單V.Entity = Nothing
                        previousValue.db出貨明細V.Remove(Me)
                    End If
                    Me._v出貨單V.Entity = value
                    If (Not (value) Is Nothing) Then
                        ' Add to the new parent's collection comes after Entity is set, so any
                        ' call back into this setter with the same parent is a no-op.
                        value.db出貨明細V.Add(Me)
                        ' Writes the field, not the 出貨單號 property, because the property would
                        ' throw now that the reference holds a value; no separate 出貨單號 change
                        ' event is raised.
                        Me._出貨單號 = value.出貨單號
                    Else
                        ' Detaching from a parent sets the key to Nothing, which is saved as NULL.
                        Me._出貨單號 = CType(Nothing, System.Nullable(Of Integer))
                    End If
                    Me.SendPropertyChanged("v出貨單V")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Many-to-one link to VO訂單明細 through O2序號; the same key also drives db另計費用.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="VO訂單明細_VS2出貨明細", Storage:="_v訂單明細V", ThisKey:="O2序號", OtherKey:="O2序號", IsForeignKey:=True)>
        Public Property v訂單明細V() As VO訂單明細
            Get
                Return Me._v訂單明細V.Entity
            End Get
            Set(ByVal value As VO訂單明細)
                Dim previousValue As VO訂單明細 = Me._v訂單明細V.Entity
                ' Same rule as in v出貨單V: proceed when the parent differs or the reference has not
                ' yet been loaded or assigned.
                If ((Object.Equals(previousValue, value) _
                            = False) _
                            OrElse (Me._v訂單明細V.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging()
                    ' Entity is cleared before Remove so that a call back into this setter during
                    ' Remove sees equal values and stops.
                    If (Not (previousValue) Is Nothing) Then
                        Me._v訂單明細V.Entity = Nothing
                        previousValue.db出貨明細V.Remove(Me)
                    End If
                    Me._v訂單明細V.Entity = value
                    If (Not (value) Is Nothing) Then
                        value.db出貨明細V.Add(Me)
                        ' Direct field write bypasses the O2序號 guard, which would throw at this
                        ' point; it also changes which O3B另計費用 rows db另計費用 matches.
                        Me._O2序號 = value.O2序號
                    Else
                        Me._O2序號 = CType(Nothing, System.Nullable(Of Integer))
                    End If
                    Me.SendPropertyChanged("v訂單明細V")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Raised with the shared empty-name args before any mapped field or reference changes, and
        ''' before items join or leave db另計費用.
        ''' </summary>
        Public Event PropertyChanging As PropertyChangingEventHandler Implements INotifyPropertyChanging.PropertyChanging

        ''' <summary>
        ''' Raised with the property name after the value is stored; 序 to 累計出貨 use their own names,
        ''' references use v出貨單V or v訂單明細V.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        ''' <summary>
        ''' Overridable so a derived class can add work before each change; LINQ to SQL change
        ''' tracking depends on the event still being raised.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden field Visual Basic creates for the event;
            ' testing it skips the raise when nothing is subscribed.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If

        End Sub

        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            ' Checking for subscribers first avoids allocating a PropertyChangedEventArgs on every
            ' set when no listener is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
            End If

        End Sub

        ''' <summary>
        ''' Called by the EntitySet when an item is added; the changing event is raised because the
        ''' row's child set changes, then the child's reference is pointed back at this row.
        ''' </summary>
        Private Sub attach_db另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.v出貨明細V = Me

        End Sub

        ''' <summary>
        ''' Called by the EntitySet when an item is removed; the child's reference is cleared so the
        ''' two sides stay consistent.
        ''' </summary>
        Private Sub detach_db另計費用(ByVal entity As O3B另計費用)
            Me.SendPropertyChanging()
            entity.v出貨明細V = Nothing
        End Sub
    End Class

End Namespace
