' Maps one row of the East.Tb21待排 table to an object for LINQ to SQL, with a private field per
' column and a mapped property over each field. Every mapped setter compares the new value with
' its field and acts only when they differ: it raises PropertyChanging, stores the value, then
' raises PropertyChanged with the property's name. LINQ to SQL fills the fields directly through
' their Storage names when loading, so no events fire while a row is materialized. Four read-only
' properties at the end read the fields and hand them to helper modules for display text or a
' Bitmap.
Namespace DC67
    ''' <summary>
    ''' The Name includes the East schema, so the generated SQL targets East.Tb21待排 and not a table
    ''' of that name in the default schema.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="East.Tb21待排")> _
    Public Class Tb21待排
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One instance is created and shared by every object and every setter. PropertyChanging
        ''' therefore always carries an empty property name, so a listener learns that this object
        ''' is about to change but not which column; only PropertyChanged names the property.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Backing field for the primary key. Like every field below, it is named in a Storage
        ''' setting, so LINQ to SQL reads and writes it directly and bypasses the property setter
        ''' and its events.
        ''' </summary>
        Private _D39序號 As Integer
        Private _工單編號 As String
        Private _工單組別 As Integer
        Private _旗標排程 As Boolean
        ''' <summary>
        ''' Nullable because the column allows NULL, so a new instance starts with no value. The
        ''' non-nullable 預交日期 starts at Date.MinValue instead.
        ''' </summary>
        Private _簽核日期 As Date?
        ''' <summary>
        ''' Byte matches the TinyInt column, so the range is 0 to 255 on both sides. The same raw
        ''' value is what 進度S passes to its helper.
        ''' </summary>
        Private _進度 As Byte
        Private _客戶代號 As String
        Private _特徵重做 As Boolean
        Private _特徵打樣 As Boolean
        Private _特徵急件 As Boolean
        Private _特徵特采 As Boolean
        Private _特徵代工 As Boolean
        Private _製程名稱 As String
        Private _項目 As String
        Private _預交日期 As Date
        ''' <summary>
        ''' Each S-suffixed Char? field holds one character, matching NVarChar(1), or Nothing for a
        ''' NULL column.
        ''' </summary>
        Private _進度印刷用紙S As Char?
        Private _進度印刷用版S As Char?
        Private _進度上光菲林S As Char?
        Private _進度上光用版S As Char?
        Private _進度軋盒刀模S As Char?
        Private _進度燙金菲林S As Char?
        Private _進度燙金用版S As Char?
        Private _進度擊凸菲林S As Char?
        Private _進度擊凸用版S As Char?
        Private _進度裱紙坑紙S As Char?
        Private _刀模號 As String
        ''' <summary>
        ''' Decimal over a SmallMoney column. SQL Server keeps SmallMoney to four decimal places
        ''' within roughly plus or minus 214,748, so finer or larger values cannot round-trip
        ''' unchanged.
        ''' </summary>
        Private _付印模數 As Decimal
        Private _印刷版號 As String
        Private _凸版號 As String
        Private _燙版號 As String
        Private _裁紙來料S As Char?
        Private _磅數 As String
        Private _紙別名稱 As String
        Private _規格 As String
        Private _數量放損 As String
        Private _類別 As String
        ''' <summary>
        ''' Three-state flag: True, False, or Nothing for a NULL Bit.
        ''' </summary>
        Private _UV As Boolean?
        Private _版數 As Integer
        Private _暫停 As Boolean
        Private _廠商代號 As String
        Private _廠商簡稱 As String
        Private _摘要 As String
        Private _數量 As String
        Private _完成數量 As Integer
        Private _顏色 As String
        Private _现场注意 As String
        Private _訂單號碼 As String
        Private _ID訂單量 As Integer
        Private _訂單ID As Integer
        Private _統計ID As Integer
        Private _ID模數 As Decimal
        Private _高图D39 As String
        Private _高图A As String
        Private _高图B As String
        ''' <summary>
        ''' Raw text that 串接製程圖 passes to the drawing function; the mapping allows up to 500
        ''' characters.
        ''' </summary>
        Private _串接製程 As String
        Private _X42序號A As Integer
        Private _X42序號B As Integer

        ''' <summary>
        ''' Leaves every field at its .NET default: Integer and Decimal fields are 0, Boolean fields
        ''' are False, strings and nullable fields are Nothing, and 預交日期 is Date.MinValue. Nothing
        ''' here fills the key or the NOT NULL string columns before an insert.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' IsPrimaryKey makes this the identity LINQ to SQL uses to track the object and to locate
        ''' its row for updates and deletes. There is no IsDbGenerated setting, so the value
        ''' assigned here is the value inserted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_D39序號", DbType:="Int NOT NULL", IsPrimaryKey:=True)> _
       Public Property D39序號() As Integer
            Get
                Return Me._D39序號
            End Get
            Set(ByVal value As Integer)
                ' Integer setters compare with = and skip both events when the value is unchanged.
                ' Assigning 5 over 5 raises nothing.
                If ((Me._D39序號 = value) _
                            = False) Then
                    ' PropertyChanging has to come before the assignment. LINQ to SQL's change
                    ' tracker copies the object's original values when this event first fires, so
                    ' raising it after the store would record the new value as the original.
                    Me.SendPropertyChanging()
                    Me._D39序號 = value
                    ' The name passed is a hard-coded string equal to the property name. Renaming
                    ' the property without editing this string leaves bindings listening for the
                    ' old name.
                    Me.SendPropertyChanged("D39序號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False and the NOT NULL DbType describe the column only. The setter still
        ''' accepts Nothing and does not check the VarChar(12) length, so both limits are met or
        ''' rejected by the database when changes are submitted.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單編號", DbType:="VarChar(12) NOT NULL", CanBeNull:=False)> _
        Public Property 工單編號() As String
            Get
                Return Me._工單編號
            End Get
            Set(ByVal value As String)
                ' The shared String.Equals treats two Nothing values as equal and compares
                ' ordinally. Switching between Nothing and an empty string, or changing only
                ' letter case, counts as a change and raises both events.
                If (String.Equals(Me._工單編號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._工單編號 = value
                    Me.SendPropertyChanged("工單編號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_工單組別", DbType:="Int NOT NULL")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_旗標排程", DbType:="Bit NOT NULL")> _
        Public Property 旗標排程() As Boolean
            Get
                Return Me._旗標排程
            End Get
            Set(ByVal value As Boolean)
                ' Bit NOT NULL flags use the same equality test as the Integer setters, so
                ' toggling True to False and back raises two pairs of events.
                If ((Me._旗標排程 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._旗標排程 = value
                    Me.SendPropertyChanged("旗標排程")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps minutes only, within 1900-01-01 to 2079-06-06. The database rounds a
        ''' value that has seconds, so a later read can differ from the value assigned here.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_簽核日期", DbType:="SmallDateTime")> _
        Public Property 簽核日期() As Nullable(Of Date)
            Get
                Return Me._簽核日期
            End Get
            Set(ByVal value As Nullable(Of Date))
                ' Nullable(Of Date).Equals returns True when neither side has a value and
                ' otherwise compares the dates. Clearing an already empty date raises nothing,
                ' while setting a date on an empty field raises both events.
                If (Me._簽核日期.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._簽核日期 = value
                    Me.SendPropertyChanged("簽核日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting this changes what 進度S returns, but only the name 進度 is announced; nothing
        ''' announces 進度S.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度", DbType:="TinyInt NOT NULL")> _
        Public Property 進度() As Byte
            Get
                Return Me._進度
            End Get
            Set(ByVal value As Byte)
                If ((Me._進度 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._進度 = value
                    Me.SendPropertyChanged("進度")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar(8) is non-Unicode and holds eight characters at most. As with the other string
        ''' setters, neither limit is checked before submit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_客戶代號", DbType:="VarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 客戶代號() As String
            Get
                Return Me._客戶代號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._客戶代號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._客戶代號 = value
                    Me.SendPropertyChanged("客戶代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Bit NOT NULL flags 特徵重做 through 特徵代工 are the five inputs of 特徵S, in this declaration
        ''' order.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵重做", DbType:="Bit NOT NULL")> _
        Public Property 特徵重做() As Boolean
            Get
                Return Me._特徵重做
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵重做 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵重做 = value
                    Me.SendPropertyChanged("特徵重做")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵打樣", DbType:="Bit NOT NULL")> _
        Public Property 特徵打樣() As Boolean
            Get
                Return Me._特徵打樣
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵打樣 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵打樣 = value
                    Me.SendPropertyChanged("特徵打樣")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵急件", DbType:="Bit NOT NULL")> _
        Public Property 特徵急件() As Boolean
            Get
                Return Me._特徵急件
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵急件 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵急件 = value
                    Me.SendPropertyChanged("特徵急件")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵特采", DbType:="Bit NOT NULL")> _
        Public Property 特徵特采() As Boolean
            Get
                Return Me._特徵特采
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵特采 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵特采 = value
                    Me.SendPropertyChanged("特徵特采")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_特徵代工", DbType:="Bit NOT NULL")> _
        Public Property 特徵代工() As Boolean
            Get
                Return Me._特徵代工
            End Get
            Set(ByVal value As Boolean)
                If ((Me._特徵代工 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._特徵代工 = value
                    Me.SendPropertyChanged("特徵代工")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(8) NOT NULL is Unicode, unlike the VarChar columns 工單編號 and 客戶代號.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_製程名稱", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False)> _
        Public Property 製程名稱() As String
            Get
                Return Me._製程名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._製程名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._製程名稱 = value
                    Me.SendPropertyChanged("製程名稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The column is nullable, so Nothing is a valid stored value here, unlike 製程名稱 above.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_項目", DbType:="NVarChar(10)")> _
        Public Property 項目() As String
            Get
                Return Me._項目
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._項目, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._項目 = value
                    Me.SendPropertyChanged("項目")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A SQL Date column keeps no time of day, but the Date.Equals test below compares full
        ''' ticks. Assigning the same day at a different time still raises both events.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_預交日期", DbType:="Date NOT NULL")> _
        Public Property 預交日期() As Date
            Get
                Return Me._預交日期
            End Get
            Set(ByVal value As Date)
                ' Date.Equals compares ticks only and ignores DateTime.Kind, so a Local value and
                ' a Utc value with equal ticks count as the same.
                If (Date.Equals(Me._預交日期, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._預交日期 = value
                    Me.SendPropertyChanged("預交日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Nothing maps to NULL, and any single character maps to a one-character string. This
        ''' field also supplies the leading character of 版數版S.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用紙S", DbType:="NVarChar(1)")> _
        Public Property 進度印刷用紙S() As Nullable(Of Char)
            Get
                Return Me._進度印刷用紙S
            End Get
            Set(ByVal value As Nullable(Of Char))
                ' Same Nullable Equals rule as 簽核日期: Nothing over Nothing is no change. Char
                ' comparison is exact, so 'A' over 'a' is a change.
                If (Me._進度印刷用紙S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度印刷用紙S = value
                    Me.SendPropertyChanged("進度印刷用紙S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度印刷用版S", DbType:="NVarChar(1)")> _
        Public Property 進度印刷用版S() As Nullable(Of Char)
            Get
                Return Me._進度印刷用版S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度印刷用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度印刷用版S = value
                    Me.SendPropertyChanged("進度印刷用版S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度上光菲林S() As Nullable(Of Char)
            Get
                Return Me._進度上光菲林S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度上光菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度上光菲林S = value
                    Me.SendPropertyChanged("進度上光菲林S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度上光用版S", DbType:="NVarChar(1)")> _
        Public Property 進度上光用版S() As Nullable(Of Char)
            Get
                Return Me._進度上光用版S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度上光用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度上光用版S = value
                    Me.SendPropertyChanged("進度上光用版S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度軋盒刀模S", DbType:="NVarChar(1)")> _
        Public Property 進度軋盒刀模S() As Nullable(Of Char)
            Get
                Return Me._進度軋盒刀模S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度軋盒刀模S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度軋盒刀模S = value
                    Me.SendPropertyChanged("進度軋盒刀模S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度燙金菲林S() As Nullable(Of Char)
            Get
                Return Me._進度燙金菲林S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度燙金菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度燙金菲林S = value
                    Me.SendPropertyChanged("進度燙金菲林S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度燙金用版S", DbType:="NVarChar(1)")> _
        Public Property 進度燙金用版S() As Nullable(Of Char)
            Get
                Return Me._進度燙金用版S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度燙金用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度燙金用版S = value
                    Me.SendPropertyChanged("進度燙金用版S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸菲林S", DbType:="NVarChar(1)")> _
        Public Property 進度擊凸菲林S() As Nullable(Of Char)
            Get
                Return Me._進度擊凸菲林S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度擊凸菲林S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度擊凸菲林S = value
                    Me.SendPropertyChanged("進度擊凸菲林S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度擊凸用版S", DbType:="NVarChar(1)")> _
        Public Property 進度擊凸用版S() As Nullable(Of Char)
            Get
                Return Me._進度擊凸用版S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度擊凸用版S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度擊凸用版S = value
                    Me.SendPropertyChanged("進度擊凸用版S")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_進度裱紙坑紙S", DbType:="NVarChar(1)")> _
        Public Property 進度裱紙坑紙S() As Nullable(Of Char)
            Get
                Return Me._進度裱紙坑紙S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._進度裱紙坑紙S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._進度裱紙坑紙S = value
                    Me.SendPropertyChanged("進度裱紙坑紙S")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(30) and nullable; 印刷版號, 凸版號, 燙版號 and 訂單號碼 follow the same pattern.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_刀模號", DbType:="NVarChar(30)")> _
        Public Property 刀模號() As String
            Get
                Return Me._刀模號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._刀模號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._刀模號 = value
                    Me.SendPropertyChanged("刀模號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney NOT NULL. Unless a caller sets it, the 0 left by the constructor is what an
        ''' insert stores.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_付印模數", DbType:="SmallMoney NOT NULL")> _
        Public Property 付印模數() As Decimal
            Get
                Return Me._付印模數
            End Get
            Set(ByVal value As Decimal)
                ' Decimal.Equals compares numeric value, not scale. Assigning 2.50 over 2.5 raises
                ' no events, and the field keeps 2.5.
                If (Decimal.Equals(Me._付印模數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._付印模數 = value
                    Me.SendPropertyChanged("付印模數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_印刷版號", DbType:="NVarChar(30)")> _
        Public Property 印刷版號() As String
            Get
                Return Me._印刷版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._印刷版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._印刷版號 = value
                    Me.SendPropertyChanged("印刷版號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_凸版號", DbType:="NVarChar(30)")> _
        Public Property 凸版號() As String
            Get
                Return Me._凸版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._凸版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._凸版號 = value
                    Me.SendPropertyChanged("凸版號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_燙版號", DbType:="NVarChar(30)")> _
        Public Property 燙版號() As String
            Get
                Return Me._燙版號
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._燙版號, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._燙版號 = value
                    Me.SendPropertyChanged("燙版號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another single-character nullable column, outside the 進度 group but handled the same way.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_裁紙來料S", DbType:="NVarChar(1)")> _
        Public Property 裁紙來料S() As Nullable(Of Char)
            Get
                Return Me._裁紙來料S
            End Get
            Set(ByVal value As Nullable(Of Char))
                If (Me._裁紙來料S.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._裁紙來料S = value
                    Me.SendPropertyChanged("裁紙來料S")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Stored and compared as text up to eight characters, so "250" and "250.0" count as
        ''' different values.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_磅數", DbType:="NVarChar(8)")> _
        Public Property 磅數() As String
            Get
                Return Me._磅數
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._磅數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._磅數 = value
                    Me.SendPropertyChanged("磅數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_紙別名稱", DbType:="NVarChar(18)")> _
        Public Property 紙別名稱() As String
            Get
                Return Me._紙別名稱
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._紙別名稱, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._紙別名稱 = value
                    Me.SendPropertyChanged("紙別名稱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_規格", DbType:="NVarChar(20)")> _
        Public Property 規格() As String
            Get
                Return Me._規格
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._規格, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._規格 = value
                    Me.SendPropertyChanged("規格")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 數量放損 and 數量 are NVarChar(20) text while 完成數量 is an Int; the setters do no parsing or
        ''' conversion between them.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量放損", DbType:="NVarChar(20)")> _
        Public Property 數量放損() As String
            Get
                Return Me._數量放損
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量放損, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量放損 = value
                    Me.SendPropertyChanged("數量放損")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_類別", DbType:="NVarChar(18)")> _
        Public Property 類別() As String
            Get
                Return Me._類別
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._類別, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._類別 = value
                    Me.SendPropertyChanged("類別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_UV", DbType:="Bit")> _
        Public Property UV() As Nullable(Of Boolean)
            Get
                Return Me._UV
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                ' Nothing, True and False are all distinct here, so moving from Nothing to False
                ' is a change.
                If (Me._UV.Equals(value) = False) Then
                    Me.SendPropertyChanging()
                    Me._UV = value
                    Me.SendPropertyChanged("UV")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_版數", DbType:="Int NOT NULL")> _
        Public Property 版數() As Integer
            Get
                Return Me._版數
            End Get
            Set(ByVal value As Integer)
                ' 版數 also feeds 版數版S, which is not announced when this value changes.
                If ((Me._版數 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._版數 = value
                    Me.SendPropertyChanged("版數")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暫停", DbType:="Bit NOT NULL")> _
        Public Property 暫停() As Boolean
            Get
                Return Me._暫停
            End Get
            Set(ByVal value As Boolean)
                If ((Me._暫停 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._暫停 = value
                    Me.SendPropertyChanged("暫停")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商代號", DbType:="VarChar(8)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_廠商簡稱", DbType:="NVarChar(12)")> _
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
        ''' NVarChar(160), one of the longer free-text columns along with 顏色 and 串接製程.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_摘要", DbType:="NVarChar(160)")> _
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

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_數量", DbType:="NVarChar(20)")> _
        Public Property 數量() As String
            Get
                Return Me._數量
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._數量, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._數量 = value
                    Me.SendPropertyChanged("數量")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Int NOT NULL, so it starts at 0 on a new instance.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_完成數量", DbType:="Int NOT NULL")> _
        Public Property 完成數量() As Integer
            Get
                Return Me._完成數量
            End Get
            Set(ByVal value As Integer)
                If ((Me._完成數量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._完成數量 = value
                    Me.SendPropertyChanged("完成數量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_顏色", DbType:="NVarChar(200)")> _
        Public Property 顏色() As String
            Get
                Return Me._顏色
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._顏色, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._顏色 = value
                    Me.SendPropertyChanged("顏色")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The attribute gives no Name, so LINQ to SQL takes the column name from the property
        ''' name. Renaming this property, or any other, changes the column the SQL refers to.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_现场注意", DbType:="NVarChar(100)")> _
        Public Property 现场注意() As String
            Get
                Return Me._现场注意
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._现场注意, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._现场注意 = value
                    Me.SendPropertyChanged("现场注意")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單號碼", DbType:="NVarChar(30)")> _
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

        ''' <summary>
        ''' ID訂單量, 訂單ID and 統計ID are independent Int NOT NULL columns. No association attribute
        ''' links them to other entities, so loading this row never loads related rows.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID訂單量", DbType:="Int NOT NULL")> _
        Public Property ID訂單量() As Integer
            Get
                Return Me._ID訂單量
            End Get
            Set(ByVal value As Integer)
                If ((Me._ID訂單量 = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._ID訂單量 = value
                    Me.SendPropertyChanged("ID訂單量")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_訂單ID", DbType:="Int NOT NULL")> _
        Public Property 訂單ID() As Integer
            Get
                Return Me._訂單ID
            End Get
            Set(ByVal value As Integer)
                If ((Me._訂單ID = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._訂單ID = value
                    Me.SendPropertyChanged("訂單ID")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_統計ID", DbType:="Int NOT NULL")> _
        Public Property 統計ID() As Integer
            Get
                Return Me._統計ID
            End Get
            Set(ByVal value As Integer)
                If ((Me._統計ID = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._統計ID = value
                    Me.SendPropertyChanged("統計ID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallMoney like 付印模數, with the same Decimal.Equals scale rule.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID模數", DbType:="SmallMoney NOT NULL")> _
        Public Property ID模數() As Decimal
            Get
                Return Me._ID模數
            End Get
            Set(ByVal value As Decimal)
                If (Decimal.Equals(Me._ID模數, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._ID模數 = value
                    Me.SendPropertyChanged("ID模數")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 高图D39, 高图A and 高图B are NVarChar(2) strings of two characters at most.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图D39", DbType:="NVarChar(2)")> _
        Public Property 高图D39() As String
            Get
                Return Me._高图D39
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._高图D39, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._高图D39 = value
                    Me.SendPropertyChanged("高图D39")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图A", DbType:="NVarChar(2)")> _
        Public Property 高图A() As String
            Get
                Return Me._高图A
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._高图A, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._高图A = value
                    Me.SendPropertyChanged("高图A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_高图B", DbType:="NVarChar(2)")> _
        Public Property 高图B() As String
            Get
                Return Me._高图B
            End Get
            Set(ByVal value As String)
                If (String.Equals(Me._高图B, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._高图B = value
                    Me.SendPropertyChanged("高图B")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_串接製程", DbType:="NVarChar(500)")> _
        Public Property 串接製程() As String
            Get
                Return Me._串接製程
            End Get
            Set(ByVal value As String)
                ' Changing this text raises only 串接製程, so a bound image has to be read again to
                ' reflect it.
                If (String.Equals(Me._串接製程, value) = False) Then
                    Me.SendPropertyChanging()
                    Me._串接製程 = value
                    Me.SendPropertyChanged("串接製程")
                End If
            End Set
        End Property

        ''' <summary>
        ''' X42序號A and X42序號B are plain Int NOT NULL columns; nothing here checks that they refer to
        ''' existing rows.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號A", DbType:="Int NOT NULL")> _
        Public Property X42序號A() As Integer
            Get
                Return Me._X42序號A
            End Get
            Set(ByVal value As Integer)
                If ((Me._X42序號A = value) _
                            = False) Then
                    Me.SendPropertyChanging()
                    Me._X42序號A = value
                    Me.SendPropertyChanged("X42序號A")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_X42序號B", DbType:="Int NOT NULL")> _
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

        ''' <summary>
        ''' Both events are declared with Implements, so the DataContext and data-binding code can
        ''' subscribe through the interfaces.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so a subclass can add work around every change. An override that never
        ''' reaches the event leaves LINQ to SQL's change tracker without its signal to copy
        ''' original values.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            ' PropertyChangingEvent is the hidden delegate field VB creates for the event. Nothing
            ' means no subscriber yet, as on an object not attached to a DataContext or bound to a
            ' control, and the call returns without raising.
            If (Not (Me.PropertyChangingEvent) Is Nothing) Then
                RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
            End If
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs is built on each call because it carries the property
        ''' name, unlike the shared changing argument.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

        ''' <summary>
        ''' Bindable and RefreshProperties.Repaint only advise designers and property grids; they do
        ''' not make this property raise change notifications.
        ''' </summary>
        <System.ComponentModel.Bindable(True)>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 進度S() As String
            Get
                ' Reads the _進度 field, not the property, and passes the raw Byte to
                ' Data_Module.Data_進度, returning its result unchanged. The text is recomputed on
                ' every read.
                Return Data_Module.Data_進度(_進度)
            End Get
        End Property

        <System.ComponentModel.Bindable(True)>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 版數版S() As String
            Get
                ' Joins the single character in _進度印刷用版S with the string form of what
                ' Vic.VFunction.IsNull returns for _版數 and 0. Both inputs change only through
                ' their own setters, which announce their own names, not 版數版S.
                Return _進度印刷用版S & Vic.VFunction.IsNull(_版數, 0).ToString
            End Get
        End Property

        <System.ComponentModel.Bindable(True)>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 特徵S() As String
            Get
                ' Passes the five flag fields by position in the order 重做, 打樣, 急件, 特采, 代工.
                ' Reordering these arguments changes which flag each parameter of Data_東莞_特征
                ' receives.
                Return Data_東莞.Data_東莞_特征(_特徵重做, _特徵打樣, _特徵急件, _特徵特采, _特徵代工)
            End Get
        End Property

        <System.ComponentModel.Bindable(True)>
        <System.ComponentModel.RefreshProperties(System.ComponentModel.RefreshProperties.Repaint)>
        Public ReadOnly Property 串接製程圖() As Bitmap
            Get
                ' A fixed value, passed to the drawing function as its second argument on every
                ' read.
                Dim 倍率 As Integer = 31
                ' Calls the drawing function on each get with the raw _串接製程 text. The class keeps
                ' no copy of the result, so every read runs the function again.
                Return Gra_東莞.Gra_東莞_串接製程_Bitmap(_串接製程, 倍率)
            End Get
        End Property

    End Class
 
End Namespace
