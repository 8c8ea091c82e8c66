' PP合版 gathers one combined-print order line into public fields, a list of delivery-address
' numbers, a list of extra-charge items and one new delivery address. ToXML writes all of these
' into a single 合版 element. Clear resets everything so the same instance can be refilled. The Get
' methods hand back copies of the lists or the address.
Imports System.Xml.Linq

Namespace A3訂單
Public Class PP合版
    ''' <summary>
    ''' Filled by Add送貨地址. ToXML writes it as one &lt;Addr&gt; holding an &lt;X12序&gt; per number,
    ''' but only when the list is non-empty.
    ''' </summary>
    Private _addrNo As New List(Of Integer)
    Private _other As New List(Of OT另計)
    ''' <summary>
    ''' A structure held by value, so Set送貨地址(ot) copies it in and Get送貨地址 returns a copy.
    ''' </summary>
    Private _newAddr As OT新地址
    Public 品名 As String
    Public 摘要 As String
    Public PP序號 As Integer
    Public 單雙面 As Boolean
    Public 樣式 As String
    Public 免運費 As Boolean
    Public 單價 As Decimal
    Public 數量 As Integer
    Public 單位 As String
    Public 種數 As Integer   'OT221019
    Public 模數 As Integer   'OT221202
    Public 大圖 As Boolean 'OT221019
    Public 尺寸 As String 'OT221019
    Public 送貨方式 As Integer
    Public 美工 As Integer 'OT230818
    Public 說明 As String
    Public 補做 As Boolean 'OT250213
    Sub Clear()
        品名 = ""
        摘要 = ""
        PP序號 = 0
        單雙面 = False
        樣式 = ""
        免運費 = False
        單價 = Nothing
        數量 = Nothing
        單位 = ""
        種數 = 1 'OT221019
        模數 = 1 'OT221202
        大圖 = False 'OT221019
        尺寸 = "" 'OT221019
        說明 = ""
        送貨方式 = Nothing
        美工 = Nothing 'OT230818
        補做 = False 'OT250213
        ' The lists are emptied in place. Arrays returned earlier by ToArray are separate copies
        ' and keep their contents.
        _addrNo.Clear()
        _other.Clear()
        _newAddr.Clear()
    End Sub
    Sub Add送貨地址(ByVal no As Integer)
        _addrNo.Add(no)
    End Sub
    Sub Set送貨地址(ByVal 收件人 As String, ByVal 電話 As String, ByVal 郵遞區號 As String, ByVal 縣市 As String, ByVal 地址 As String)
        _newAddr.收件人 = 收件人
        _newAddr.電話 = 電話
        _newAddr.郵遞區號 = 郵遞區號
        _newAddr.縣市 = 縣市
        _newAddr.地址 = 地址
    End Sub
    Sub Set送貨地址(ByVal ot As OT新地址)
        _newAddr = ot
    End Sub
    Sub Add另計(ByVal ot As OT另計)
        _other.Add(ot)
    End Sub
    Sub Add另計(ByVal item As String, ByVal isPb2 As Boolean, ByVal pbNo As Integer)
        Dim ot As OT另計
        ot.項目 = item
        ot.對應PB = isPb2
        ot.PB序號 = pbNo
        _other.Add(ot)
    End Sub
    ''' <summary>
    ''' Every scalar field is always written, even when empty or zero. The optional parts are
    ''' appended after them in this order: Addr, NewAddr, then the 另計 items.
    ''' </summary>
    Function ToXML() As XElement
        Dim 合版 As XElement = _
            <合版>
                <品名><%= 品名 %></品名>
                <摘要><%= 摘要 %></摘要>
                <PP序號><%= PP序號 %></PP序號>
                <單雙面><%= 單雙面 %></單雙面>
                <樣式><%= 樣式 %></樣式>
                <免運費><%= 免運費 %></免運費>
                <單價><%= 單價 %></單價>
                <數量><%= 數量 %></數量>
                <單位><%= 單位 %></單位>
                <種數><%= 種數 %></種數>
                <模數><%= 模數 %></模數>
                <大圖><%= 大圖 %></大圖>
                <尺寸><%= 尺寸 %></尺寸>
                <送貨方式><%= 送貨方式 %></送貨方式>
                <美工><%= 美工 %></美工>
                <說明><%= 說明 %></說明>
                <補做><%= 補做 %></補做>
            </合版>
        If _addrNo.Count > 0 Then  '目前已無使用OT220822
            Dim addr As XElement = <Addr/>
            For Each i As Integer In _addrNo
                addr.Add(<X12序><%= i %></X12序>)
            Next
            合版.Add(addr)
        End If
        ' This tests 地址, while HasNewAddr tests 收件人. For example, with a recipient set and an
        ' empty 地址, HasNewAddr returns True but no NewAddr element is written.
        If _newAddr.地址 <> "" Then
            Dim newAddr As XElement = _
                <NewAddr>
                    <Name><%= _newAddr.收件人 %></Name>
                    <Tel><%= _newAddr.電話 %></Tel>
                    <Zip><%= _newAddr.郵遞區號 %></Zip>
                    <City><%= _newAddr.縣市 %></City>
                    <Addr><%= _newAddr.地址 %></Addr>
                </NewAddr>
            合版.Add(newAddr)
        End If
        If _other.Count > 0 Then
            For Each other In _other
                ' Each item becomes its own 另計 element directly under 合版. SetElementValue adds no
                ' child for a Nothing value, so a Nothing 項目 leaves that child out.
                Dim 另計 As New XElement("另計")
                另計.SetElementValue("項目", other.項目)
                另計.SetElementValue("對應PB", other.對應PB) '備註
                另計.SetElementValue("PB序號", other.PB序號)
                合版.Add(另計)
            Next
        End If
        Return 合版
    End Function
    ''' <summary>
    ''' ToArray returns a fresh array, so changing it does not alter the stored list.
    ''' </summary>
    Function Get另計() As OT另計()
        Return _other.ToArray
    End Function
    Function Get送貨序號() As Integer()
        Return _addrNo.ToArray
    End Function
    Function HasNewAddr() As Boolean
        Return Not String.IsNullOrEmpty(_newAddr.收件人)
    End Function
    Function Get送貨地址() As OT新地址
        Return _newAddr
    End Function
End Class
End Namespace
