' LINQ to SQL entity classes that DC系統DataContext maps (Table(Of …)) but no file held, written as the O/R designer
' writes them, on the columns of their tables in db/schema.sql; associations only where callers use them.
Imports System.Data.Linq

Namespace A00系統

    <Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.X01人事資料")>  _
    Partial Public Class X01人事
        Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One shared PropertyChangingEventArgs with an empty name serves every setter; LINQ to SQL
        ''' listens to PropertyChanging to copy the original values before the first change and
        ''' needs no member name for that, and reusing one instance avoids an allocation on each
        ''' set.
        ''' </summary>
        Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

        ''' <summary>
        ''' Each ColumnAttribute below names one of these fields as its Storage, so LINQ to SQL
        ''' writes query results straight into the fields without running the setters, and no change
        ''' events fire while rows load.
        ''' </summary>
        Private _序 As Integer
        Private _代號 As String
        Private _姓名 As String
        Private _身分證號 As String
        Private _出生日期 As System.Nullable(Of Date)
        Private _性別 As System.Nullable(Of Boolean)
        Private _住家電話 As String
        Private _行動電話 As String
        Private _郵遞區號 As String
        Private _縣市鄉鎮 As String
        Private _通訊地址 As String
        Private _電子信箱 As String
        Private _連絡人 As String
        Private _連絡人關係 As String
        Private _連絡人電話 As String
        ''' <summary>
        ''' Besides the 部門 setter, the v部門 setter at the end of the class also writes this field
        ''' directly.
        ''' </summary>
        Private _部門 As System.Nullable(Of Integer)
        Private _分機號碼 As String
        Private _職稱 As String
        Private _帳號 As String
        Private _密碼 As String
        Private _權限 As Integer
        Private _到職日期 As Date
        Private _離職日期 As System.Nullable(Of Date)
        Private _備註 As String
        Private _相片 As System.Data.Linq.Binary
        Private _檔名前導 As String
        Private _學歷 As Byte
        Private _婚姻 As Boolean
        Private _資料權限 As Byte
        Private _暱稱 As String

        ''' <summary>
        ''' LINQ to SQL calls this parameterless constructor when it builds an X01人事 from a query
        ''' row; a row created by a caller starts with every field at its type's default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' 序 is the IDENTITY key: IsDbGenerated leaves it out of the INSERT and AutoSync.OnInsert
        ''' reads the new value back after SubmitChanges, so a newly added person has 序 = 0 until
        ''' then.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_序", AutoSync:=Global.System.Data.Linq.Mapping.AutoSync.OnInsert, DbType:="Int NOT NULL IDENTITY", IsPrimaryKey:=True, IsDbGenerated:=True, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 序() As Integer
            Get
                Return Me._序
            End Get
            Set
                ' Value-type columns compare with =; when the value is unchanged the setter
                ' returns without raising events, so assigning the current value again does not
                ' mark the row as changed.
                If (Me._序 = value) = False Then
                    ' PropertyChanging has to fire before the field is written so the tracker
                    ' still sees the old value; PropertyChanged follows with the member name bound
                    ' controls use to refresh.
                    Me.SendPropertyChanging
                    Me._序 = value
                    Me.SendPropertyChanged("序")
                End If
            End Set
        End Property

        ''' <summary>
        ''' CanBeNull:=False with NOT NULL tells LINQ to SQL this column holds no NULL; the setter
        ''' itself does not check for Nothing.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_代號", DbType:="NVarChar(8) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 代號() As String
            Get
                Return Me._代號
            End Get
            Set
                ' Reference and Nullable columns compare with Object.Equals, which counts two
                ' Nothing values as equal and otherwise defers to the value's own Equals, so the
                ' same text assigned again raises no events.
                If Object.Equals(Me._代號, value) = False Then
                    Me.SendPropertyChanging
                    Me._代號 = value
                    Me.SendPropertyChanged("代號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' UpdateCheck.Never, on every column of this class, keeps the column out of the WHERE
        ''' clause LINQ to SQL builds for UPDATE and DELETE, so a row changed elsewhere since it was
        ''' read is overwritten instead of raising a ChangeConflictException.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_姓名", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 姓名() As String
            Get
                Return Me._姓名
            End Get
            Set
                If Object.Equals(Me._姓名, value) = False Then
                    Me.SendPropertyChanging
                    Me._姓名 = value
                    Me.SendPropertyChanged("姓名")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_身分證號", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 身分證號() As String
            Get
                Return Me._身分證號
            End Get
            Set
                If Object.Equals(Me._身分證號, value) = False Then
                    Me.SendPropertyChanging
                    Me._身分證號 = value
                    Me.SendPropertyChanged("身分證號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' SmallDateTime keeps only minutes and a narrower range than Date, so seconds are rounded
        ''' away when stored and a Date outside that range fails on SubmitChanges.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_出生日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 出生日期() As System.Nullable(Of Date)
            Get
                Return Me._出生日期
            End Get
            Set
                If Object.Equals(Me._出生日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._出生日期 = value
                    Me.SendPropertyChanged("出生日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Bit without NOT NULL maps to Nullable(Of Boolean), so 性別 has three states: True, False,
        ''' and Nothing when the column is NULL.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_性別", DbType:="Bit", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 性別() As System.Nullable(Of Boolean)
            Get
                Return Me._性別
            End Get
            Set
                If Object.Equals(Me._性別, value) = False Then
                    Me.SendPropertyChanging
                    Me._性別 = value
                    Me.SendPropertyChanged("性別")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_住家電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 住家電話() As String
            Get
                Return Me._住家電話
            End Get
            Set
                If Object.Equals(Me._住家電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._住家電話 = value
                    Me.SendPropertyChanged("住家電話")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_行動電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 行動電話() As String
            Get
                Return Me._行動電話
            End Get
            Set
                If Object.Equals(Me._行動電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._行動電話 = value
                    Me.SendPropertyChanged("行動電話")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_郵遞區號", DbType:="NVarChar(6)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 郵遞區號() As String
            Get
                Return Me._郵遞區號
            End Get
            Set
                If Object.Equals(Me._郵遞區號, value) = False Then
                    Me.SendPropertyChanging
                    Me._郵遞區號 = value
                    Me.SendPropertyChanged("郵遞區號")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_縣市鄉鎮", DbType:="NVarChar(20)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 縣市鄉鎮() As String
            Get
                Return Me._縣市鄉鎮
            End Get
            Set
                If Object.Equals(Me._縣市鄉鎮, value) = False Then
                    Me.SendPropertyChanging
                    Me._縣市鄉鎮 = value
                    Me.SendPropertyChanged("縣市鄉鎮")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_通訊地址", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 通訊地址() As String
            Get
                Return Me._通訊地址
            End Get
            Set
                If Object.Equals(Me._通訊地址, value) = False Then
                    Me.SendPropertyChanging
                    Me._通訊地址 = value
                    Me.SendPropertyChanged("通訊地址")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_電子信箱", DbType:="NVarChar(100)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 電子信箱() As String
            Get
                Return Me._電子信箱
            End Get
            Set
                If Object.Equals(Me._電子信箱, value) = False Then
                    Me.SendPropertyChanging
                    Me._電子信箱 = value
                    Me.SendPropertyChanged("電子信箱")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人() As String
            Get
                Return Me._連絡人
            End Get
            Set
                If Object.Equals(Me._連絡人, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人 = value
                    Me.SendPropertyChanged("連絡人")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人關係", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人關係() As String
            Get
                Return Me._連絡人關係
            End Get
            Set
                If Object.Equals(Me._連絡人關係, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人關係 = value
                    Me.SendPropertyChanged("連絡人關係")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_連絡人電話", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 連絡人電話() As String
            Get
                Return Me._連絡人電話
            End Get
            Set
                If Object.Equals(Me._連絡人電話, value) = False Then
                    Me.SendPropertyChanging
                    Me._連絡人電話 = value
                    Me.SendPropertyChanged("連絡人電話")
                End If
            End Set
        End Property

        ''' <summary>
        ''' 部門 holds the 序 of an X92部門 row and is the ThisKey of the v部門 association below; Nothing
        ''' here makes v部門 return Nothing. This setter writes only the key, so a v部門 already loaded
        ''' keeps its entity.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_部門", DbType:="Int", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 部門() As System.Nullable(Of Integer)
            Get
                Return Me._部門
            End Get
            Set
                If Object.Equals(Me._部門, value) = False Then
                    Me.SendPropertyChanging
                    Me._部門 = value
                    Me.SendPropertyChanged("部門")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_分機號碼", DbType:="NVarChar(12)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 分機號碼() As String
            Get
                Return Me._分機號碼
            End Get
            Set
                If Object.Equals(Me._分機號碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._分機號碼 = value
                    Me.SendPropertyChanged("分機號碼")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_職稱", DbType:="NVarChar(50)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 職稱() As String
            Get
                Return Me._職稱
            End Get
            Set
                If Object.Equals(Me._職稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._職稱 = value
                    Me.SendPropertyChanged("職稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' VarChar rather than NVarChar: text is stored in the column's single-byte code page, so
        ''' characters outside it do not survive, unlike the NVarChar columns of this class; at most
        ''' 16 characters fit.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_帳號", DbType:="VarChar(16) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 帳號() As String
            Get
                Return Me._帳號
            End Get
            Set
                If Object.Equals(Me._帳號, value) = False Then
                    Me.SendPropertyChanging
                    Me._帳號 = value
                    Me.SendPropertyChanged("帳號")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same VarChar(16) NOT NULL type as 帳號, with the same code-page and length limits.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_密碼", DbType:="VarChar(16) NOT NULL", CanBeNull:=False, UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 密碼() As String
            Get
                Return Me._密碼
            End Get
            Set
                If Object.Equals(Me._密碼, value) = False Then
                    Me.SendPropertyChanging
                    Me._密碼 = value
                    Me.SendPropertyChanged("密碼")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A plain Int NOT NULL, so a new row stores 0 here unless a caller sets it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_權限", DbType:="Int NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 權限() As Integer
            Get
                Return Me._權限
            End Get
            Set
                If (Me._權限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._權限 = value
                    Me.SendPropertyChanged("權限")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NOT NULL and not Nullable: a new row needs a date inside the SmallDateTime range before
        ''' SubmitChanges, because the default Date value lies outside it.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_到職日期", DbType:="SmallDateTime NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 到職日期() As Date
            Get
                Return Me._到職日期
            End Get
            Set
                If (Me._到職日期 = value) = False Then
                    Me.SendPropertyChanging
                    Me._到職日期 = value
                    Me.SendPropertyChanged("到職日期")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike 到職日期 this column is Nullable, so NULL is a valid stored value and Nothing
        ''' compares equal to Nothing in the setter.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_離職日期", DbType:="SmallDateTime", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 離職日期() As System.Nullable(Of Date)
            Get
                Return Me._離職日期
            End Get
            Set
                If Object.Equals(Me._離職日期, value) = False Then
                    Me.SendPropertyChanging
                    Me._離職日期 = value
                    Me.SendPropertyChanged("離職日期")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_備註", DbType:="NVarChar(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 備註() As String
            Get
                Return Me._備註
            End Get
            Set
                If Object.Equals(Me._備註, value) = False Then
                    Me.SendPropertyChanging
                    Me._備註 = value
                    Me.SendPropertyChanged("備註")
                End If
            End Set
        End Property

        ''' <summary>
        ''' System.Data.Linq.Binary keeps its bytes read-only, so a new photo is stored by assigning
        ''' a new Binary; the setter then compares it with the old one through Equals.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_相片", DbType:="VarBinary(MAX)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 相片() As System.Data.Linq.Binary
            Get
                Return Me._相片
            End Get
            Set
                If Object.Equals(Me._相片, value) = False Then
                    Me.SendPropertyChanging
                    Me._相片 = value
                    Me.SendPropertyChanged("相片")
                End If
            End Set
        End Property

        ''' <summary>
        ''' NVarChar(2) holds at most two characters.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_檔名前導", DbType:="NVarChar(2)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 檔名前導() As String
            Get
                Return Me._檔名前導
            End Get
            Set
                If Object.Equals(Me._檔名前導, value) = False Then
                    Me.SendPropertyChanging
                    Me._檔名前導 = value
                    Me.SendPropertyChanged("檔名前導")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TinyInt maps to Byte, so 學歷 takes 0 through 255.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_學歷", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 學歷() As Byte
            Get
                Return Me._學歷
            End Get
            Set
                If (Me._學歷 = value) = False Then
                    Me.SendPropertyChanging
                    Me._學歷 = value
                    Me.SendPropertyChanged("學歷")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_婚姻", DbType:="Bit NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 婚姻() As Boolean
            Get
                Return Me._婚姻
            End Get
            Set
                ' Bit NOT NULL maps to a plain Boolean, so unlike 性別 this column has no Nothing
                ' state.
                If (Me._婚姻 = value) = False Then
                    Me.SendPropertyChanging
                    Me._婚姻 = value
                    Me.SendPropertyChanged("婚姻")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Another TinyInt column, limited to 0 through 255 like 學歷.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_資料權限", DbType:="TinyInt NOT NULL", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 資料權限() As Byte
            Get
                Return Me._資料權限
            End Get
            Set
                If (Me._資料權限 = value) = False Then
                    Me.SendPropertyChanging
                    Me._資料權限 = value
                    Me.SendPropertyChanged("資料權限")
                End If
            End Set
        End Property

        <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_暱稱", DbType:="NVarChar(4)", UpdateCheck:=Global.System.Data.Linq.Mapping.UpdateCheck.Never)>  _
        Public Property 暱稱() As String
            Get
                Return Me._暱稱
            End Get
            Set
                If Object.Equals(Me._暱稱, value) = False Then
                    Me.SendPropertyChanging
                    Me._暱稱 = value
                    Me.SendPropertyChanged("暱稱")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LINQ to SQL subscribes to PropertyChanging when it tracks the object; RaiseEvent does
        ''' nothing when no handler is attached, so a detached object can still be set freely.
        ''' </summary>
        Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this before writing its field; it is Overridable so a subclass can
        ''' act on the notification.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanging()
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End Sub

        ''' <summary>
        ''' A new PropertyChangedEventArgs is made per call carrying the member name, e.g. "姓名"
        ''' after 姓名 changes, so bound controls refresh just that member.
        ''' </summary>
        Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ' the other side of associations that the existing entity classes of this namespace name
    Partial Public Class X01人事

        ''' <summary>
        ''' EntityRef is a structure; left at its default it holds no loaded or assigned entity, and
        ''' reading v部門 lets LINQ to SQL load the X92部門 row on demand when deferred loading is on.
        ''' </summary>
        Private _v部門 As System.Data.Linq.EntityRef(Of X92部門)

        ''' <summary>
        ''' Joins 部門 of this row to 序 of X92部門; IsForeignKey marks this side as the one holding the
        ''' key, so the link is saved through 部門.
        ''' </summary>
        <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="X92部門_X01人事", Storage:="_v部門", ThisKey:="部門", OtherKey:="序", IsForeignKey:=true)>  _
        Public Property v部門() As X92部門
            Get
                ' Reading goes through the EntityRef, which loads the department on the first read
                ' if it was not loaded yet.
                Return Me._v部門.Entity
            End Get
            Set
                ' The set goes ahead when the entity differs or when nothing was loaded or
                ' assigned yet, so even assigning Nothing to an untouched reference is recorded as
                ' an assignment.
                If ((Object.Equals(Me._v部門.Entity, value) = False) OrElse (Me._v部門.HasLoadedOrAssignedValue = False)) Then
                    Me.SendPropertyChanging
                    Me._v部門.Entity = value
                    ' Only a non-Nothing department copies its 序 into _部門, e.g. a department with
                    ' 序 = 7 makes 部門 read 7; assigning Nothing leaves 部門 as it was, and since the
                    ' field is written directly no PropertyChanged for 部門 is raised.
                    If ((value Is Nothing) = False) Then
                        Me._部門 = value.序
                    End If
                    ' The change is reported under the association name v部門, matching the
                    ' PropertyChanging raised before the key was touched.
                    Me.SendPropertyChanged("v部門")
                End If
            End Set
        End Property
    End Class
End Namespace
