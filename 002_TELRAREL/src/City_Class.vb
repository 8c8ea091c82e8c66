' Links a zip box to city and town combo boxes, so that changing any one of them updates the
' others and raises vCityChanged. The constructor loads the city names and the zip/town table
' once. Set地址選單 fills the controls, chains them through Tag in a ring (zip→city→town→zip) and
' attaches the handlers. Picking a city filters the towns, picking a town writes the zip, and
' leaving an edited zip box looks the code up and selects the city and town. The
' m_city/m_town/m_zip fields are not tied to one set of controls: each handler reassigns them from
' its sender and the Tag ring.
Imports Vic

Public Class City_Class
    Private m_city As ComboBox
    Private m_town As ComboBox
    Private m_zip As TextBox
    Private m_cityv As VicCombo
    Private m_townv As VicCombo
    Private m_zipv As VicText

    ''' <summary>
    ''' This flag is True only while Set郵遞區號 assigns the city. The CityChanged handlers then skip
    ''' rewriting the zip box.
    ''' </summary>
    Private m_zipChanged As Boolean
    Private m_dc As frm.A1.DC11系統設定DataContext
    Private m_X31City() As String
    ''' <summary>
    ''' Every town combo gets its own DataView over this one table.
    ''' </summary>
    Private m_X32s As DataTable

    Private Const m_C郵遞區號 As String = "郵遞區號"
    Private Const m_C縣市 As String = "縣市"
    Private Const m_C鄉鎮 As String = "鄉鎮"


    Public Event vCityChanged As vCityEventHandler

    Public Sub New(ByVal connStr As String)
        m_dc = New frm.A1.DC11系統設定DataContext(connStr)
        ' Both queries run once, here. Later database changes are not seen until a new instance is
        ' created.
        m_X31City = (From r In m_dc.X31郵遞區號縣市 Select r.縣市).ToArray
        m_X32s = VFunction.ToDataTable((From r In m_dc.X32郵遞區號鄉鎮 Select r))
    End Sub

    ''' <summary>設定地址選單</summary>
    ''' <param name="zip">傳入之郵遞區號 TextBox 物件</param>
    ''' <param name="city">傳入的縣市 ComboBox 物件</param>
    ''' <param name="town">傳入的鄉鎮 ComboBox 物件</param>
    Public Sub Set地址選單(ByVal zip As TextBox, ByVal city As ComboBox, ByVal town As ComboBox)

        ' The handlers walk this ring. For example, TownChanged reads town.Tag to reach the zip
        ' box, then zip.Tag to reach the city. Any other use of Tag on these controls breaks them.
        zip.Tag = city
        city.Tag = town
        town.Tag = zip

        With city
            .Items.Clear()
            ' Index 0 is a blank entry. CityChanged treats it as "no city".
            .Items.Add("")
            .Items.AddRange(m_X31City)
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 16
        End With
        With town
            ' A fresh DataView keeps one town combo's RowFilter from affecting another.
            .DataSource = New DataView(m_X32s)
            .DisplayMember = m_C鄉鎮
            ' The town value is its zip code. TownChanged copies it into the zip box.
            .ValueMember = m_C郵遞區號
            .DropDownStyle = ComboBoxStyle.DropDownList
            .BackColor = Color.Gold
            .MaxDropDownItems = 16
        End With

        AddHandler zip.LostFocus, AddressOf ZipLostFocus
        AddHandler city.SelectedIndexChanged, AddressOf CityChanged
        AddHandler town.SelectedIndexChanged, AddressOf TownChanged

        ' This fires CityChanged with index 0, which applies the 'x' filter. The town list starts
        ' empty unless a row has that city.
        city.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Same wiring for VicText/VicCombo, using vvBackColor and the V handlers.
    ''' </summary>
    Public Sub Set地址選單(ByVal zip As VicText, ByVal city As VicCombo, ByVal town As VicCombo)

        zip.Tag = city
        city.Tag = town
        town.Tag = zip

        With city
            .Items.Clear()
            .Items.Add("")
            .Items.AddRange(m_X31City)
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 16
        End With
        With town
            .DataSource = New DataView(m_X32s)
            .DisplayMember = m_C鄉鎮
            .ValueMember = m_C郵遞區號
            .DropDownStyle = ComboBoxStyle.DropDownList
            .vvBackColor = Color.Gold
            .MaxDropDownItems = 16
        End With

        AddHandler zip.LostFocus, AddressOf ZipLostFocusV
        AddHandler city.SelectedIndexChanged, AddressOf CityChangedV
        AddHandler town.SelectedIndexChanged, AddressOf TownChangedV

        city.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Looks the code up in the database, not in m_X32s. It returns city and town joined, or "" for
    ''' a length other than 3, no match, or any exception (including SingleOrDefault finding several
    ''' rows). Callers take the first three characters as the city item. For 離島 those characters are
    ''' three spaces.
    ''' </summary>
    Private Function subpFindBy郵遞區號(ByVal zip As String) As String
        If String.IsNullOrEmpty(zip) OrElse zip.Length <> 3 Then Return ""
        Try
            Dim q = (From r In m_dc.X32郵遞區號鄉鎮 Where r.郵遞區號 = zip).SingleOrDefault
            If q Is Nothing Then
                Return ""
            ElseIf q.縣市 = "離島" Then
                Return "   " & q.鄉鎮
            Else
                Return q.縣市 & q.鄉鎮
            End If
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Sub Set郵遞區號(ByVal m_zip As TextBox)
        Dim zip As String = m_zip.Text
        Dim address As String
        ' Short input leaves the combos untouched. Longer input is looked up by its first three
        ' characters only.
        If zip.Length < 3 Then Return

        address = subpFindBy郵遞區號(zip.Substring(0, 3))
        m_city = m_zip.Tag
        m_town = m_city.Tag
        If address <> "" Then
            m_zipChanged = True
            ' Setting the city runs CityChanged synchronously, which refilters the towns. So the
            ' town can only be selected after this line.
            m_city.SelectedItem = address.Substring(0, 3)
            m_zipChanged = False
            m_town.SelectedValue = zip
            ' The event is raised directly, so an override of OnAddressChanged never sees
            ' zip-driven changes.
            RaiseEvent vCityChanged(Me, New CityEventArgs(zip, m_city.Text, m_town.Text.TrimEnd))

        Else
            ' For an unknown code the city is reset to blank, which empties the town list, and the
            ' town is cleared.
            m_city.SelectedIndex = 0
            m_town.SelectedIndex = -1
        End If
    End Sub

    Private Sub Set郵遞區號(ByVal m_zipv As VicText)
        Dim zip As String = m_zipv.Text
        Dim address As String
        If zip.Length < 3 Then Return

        address = subpFindBy郵遞區號(zip.Substring(0, 3))
        m_cityv = m_zipv.Tag
        m_townv = m_cityv.Tag
        If address <> "" Then
            m_zipChanged = True
            m_cityv.SelectedItem = address.Substring(0, 3)
            m_zipChanged = False
            ' Unlike the TextBox version, the town is matched on the first three characters.
            m_townv.SelectedValue = zip.Substring(0, 3)
            RaiseEvent vCityChanged(Me, New CityEventArgs(zip, m_cityv.Text, m_townv.Text.TrimEnd))
        Else
            m_cityv.SelectedIndex = 0
            m_townv.SelectedIndex = -1
        End If
    End Sub


    Private Sub ZipLostFocus(ByVal sender As TextBox, ByVal e As System.EventArgs)
        ' Modified limits the lookup to text the user edited, not every loss of focus.
        If sender.Modified Then Set郵遞區號(sender)

    End Sub

    Private Sub CityChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        m_city = CType(sender, ComboBox)
        m_town = m_city.Tag
        With CType(m_town.DataSource, DataView)
            If m_city.SelectedIndex > 0 Then
                .RowFilter = String.Format("{0}='{1}'", m_C縣市, m_city.Text.TrimEnd)
            Else
                .RowFilter = String.Format("{0}='x'", m_C縣市)
            End If
        End With
        ' Focused separates a user's pick from programmatic changes (setup, zip lookup). The zip
        ' box then takes the filtered list's current town, or blank if there is none.
        If m_city.Focused AndAlso Not m_zipChanged Then
            m_zip = m_town.Tag
            If m_town.SelectedIndex > -1 Then
                m_zip.Text = m_town.SelectedValue.ToString
            Else
                m_zip.Text = ""
            End If
            OnAddressChanged(New CityEventArgs(m_zip.Text, m_city.Text, m_town.Text))
        End If
    End Sub

    Private Sub TownChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        m_town = CType(sender, ComboBox)
        ' The Focused guard keeps the refiltering from CityChanged, which shifts the town
        ' selection, from rewriting the zip box.
        If m_town.Focused AndAlso m_town.SelectedIndex >= 0 Then
            m_zip = m_town.Tag
            m_city = m_zip.Tag
            m_zip.Text = m_town.SelectedValue.ToString
            OnAddressChanged(New CityEventArgs(m_zip.Text, m_city.Text, m_town.Text))
        End If
    End Sub


    Private Sub ZipLostFocusV(ByVal sender As VicText, ByVal e As System.EventArgs)
        If sender.Modified Then Set郵遞區號(sender)

    End Sub

    ''' <summary>
    ''' Mirrors CityChanged for VicCombo controls.
    ''' </summary>
    Private Sub CityChangedV(ByVal sender As VicCombo, ByVal e As System.EventArgs)
        m_cityv = CType(sender, VicCombo)
        m_townv = m_cityv.Tag
        With CType(m_townv.DataSource, DataView)
            If m_cityv.SelectedIndex > 0 Then
                .RowFilter = String.Format("{0}='{1}'", m_C縣市, m_cityv.Text.TrimEnd)
            Else
                .RowFilter = String.Format("{0}='x'", m_C縣市)
            End If
        End With
        If m_cityv.Focused AndAlso Not m_zipChanged Then
            m_zipv = m_townv.Tag
            If m_townv.SelectedIndex > -1 Then
                m_zipv.Text = m_townv.SelectedValue.ToString
            Else
                m_zipv.Text = ""
            End If
            OnAddressChanged(New CityEventArgs(m_zipv.Text, m_cityv.Text, m_townv.Text))
        End If
    End Sub

    Private Sub TownChangedV(ByVal sender As VicCombo, ByVal e As System.EventArgs)
        m_townv = CType(sender, VicCombo)
        If m_townv.Focused AndAlso m_townv.SelectedIndex >= 0 Then
            m_zipv = m_townv.Tag
            m_cityv = m_zipv.Tag
            m_zipv.Text = m_townv.SelectedValue.ToString
            OnAddressChanged(New CityEventArgs(m_zipv.Text, m_cityv.Text, m_townv.Text))
        End If
    End Sub

    ''' <summary>
    ''' Override point for user-driven city and town changes only.
    ''' </summary>
    Protected Overridable Sub OnAddressChanged(ByVal e As CityEventArgs)
        RaiseEvent vCityChanged(Me, e)
    End Sub
End Class

''' <summary>
''' Joins the trimmed city and town. For example, "台北市 " and " 中正區" become "台北市中正區". The constructor
''' calls Trim on both, so neither may be null.
''' </summary>
Public Class CityEventArgs
    Inherits System.EventArgs

    Private m_Zip As String
    Private m_City As String

    Public Sub New(ByVal zip As String, ByVal city As String, ByVal town As String)
        m_Zip = zip
        m_City = city.Trim & town.Trim
    End Sub

    Public ReadOnly Property 郵遞區號() As String
        Get
            Return m_Zip
        End Get
    End Property

    Public ReadOnly Property 縣市鄉鎮() As String
        Get
            Return m_City
        End Get
    End Property

End Class
