' Packs the flags of one 工單 into a single Integer, so each Boolean property reads or writes one
' E1_工單狀態 bit. Getters test the bit with And. Setters go through ChangedStated, which sets or
' clears only that bit and leaves the others alone. 狀態 reads or replaces the whole bit set at once
' and refuses values not below 作廢, while the constructors store any value without a check. A
' default instance has all bits clear, so every property reads False.
Namespace A4工單
Public Structure 工單狀態
    ''' <summary>
    ''' Holds the combined E1_工單狀態 bits. Because this is a Structure, assigning it copies the value,
    ''' so changing a copy leaves the original unchanged.
    ''' </summary>
    Private stated As Integer

    ''' <summary>
    ''' Stores the value as given, with no 作廢 check, unlike the 狀態 setter.
    ''' </summary>
    Public Sub New(ByVal 狀態 As Integer)
        stated = 狀態
    End Sub

    Public Sub New(ByVal 狀態 As E1_工單狀態)
        stated = 狀態
    End Sub

#Region "Function"

    ''' <summary>
    ''' Each flag property follows this pattern: the getter returns True when any bit of its flag is
    ''' set in stated, and the setter touches only that flag.
    ''' </summary>
    Public Property 列帳() As Boolean
        Get
            Return ((stated And E1_工單狀態.列帳) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.列帳, Value)
        End Set
    End Property

    Public Property 再版() As Boolean
        Get
            Return ((stated And E1_工單狀態.再版) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.再版, Value)
        End Set
    End Property


    ''' <summary>
    ''' 補做 reads and writes the 補版 bit of E1_工單狀態.
    ''' </summary>
    Public Property 補做() As Boolean
        Get
            Return ((stated And E1_工單狀態.補版) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.補版, Value)
        End Set
    End Property
    Public Property 重做() As Boolean
        Get
            Return ((stated And E1_工單狀態.重做) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.重做, Value)
        End Set
    End Property
    Public Property 全樣() As Boolean
        Get
            Return ((stated And E1_工單狀態.全樣) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.全樣, Value)
        End Set
    End Property
    Public Property 打樣() As Boolean
        Get
            Return ((stated And E1_工單狀態.打樣) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.打樣, Value)
        End Set
    End Property

    Public Property 改版() As Boolean
        Get
            Return ((stated And E1_工單狀態.改版) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.改版, Value)
        End Set
    End Property

    Public Property 舊刀模() As Boolean
        Get
            Return ((stated And E1_工單狀態.舊刀模) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.舊刀模, Value)
        End Set
    End Property

#End Region

#Region " Other "

    Public Property 急件() As Boolean
        Get
            Return ((stated And E1_工單狀態.急件) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.急件, Value)
        End Set
    End Property

    Public Property 印單價() As Boolean
        Get
            Return ((stated And E1_工單狀態.印單價) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.印單價, Value)
        End Set
    End Property

    Public Property 附色樣() As Boolean
        Get
            Return ((stated And E1_工單狀態.附色樣) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.附色樣, Value)
        End Set
    End Property

    Public Property 留版() As Boolean
        Get
            Return ((stated And E1_工單狀態.留版) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.留版, Value)
        End Set
    End Property

    Public Property 版材打掉() As Boolean
        Get
            Return ((stated And E1_工單狀態.版材打掉) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.版材打掉, Value)
        End Set
    End Property

    Public Property 印金額() As Boolean
        Get
            Return ((stated And E1_工單狀態.印金額) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.印金額, Value)
        End Set
    End Property

    ''' <summary>
    ''' Setting True also sets 鎖定. Setting False clears only 應收沖銷 and leaves 鎖定 as it was.
    ''' </summary>
    Public Property 應收沖銷() As Boolean
        Get
            Return ((stated And E1_工單狀態.應收沖銷) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.應收沖銷, Value)
            If Value Then ChangedStated(E1_工單狀態.鎖定, True)
        End Set
    End Property

    Public Property 鎖定() As Boolean
        Get
            Return ((stated And E1_工單狀態.鎖定) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.鎖定, Value)
        End Set
    End Property

    Public Property 採購() As Boolean
        Get
            Return ((stated And E1_工單狀態.採購) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.採購, Value)
        End Set
    End Property

    Public Property 台北() As Boolean
        Get
            Return ((stated And E1_工單狀態.台北) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.台北, Value)
        End Set
    End Property

    Public Property 看印() As Boolean
        Get
            Return ((stated And E1_工單狀態.看印) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.看印, Value)
        End Set
    End Property

    Public Property 結案() As Boolean
        Get
            Return ((stated And E1_工單狀態.結案) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.結案, Value)
        End Set
    End Property
    Public Property 完成對帳() As Boolean
        Get
            Return ((stated And E1_工單狀態.完成對帳) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.完成對帳, Value)
        End Set
    End Property

    Public Property 不用版() As Boolean
        Get
            Return ((stated And E1_工單狀態.不用版) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.不用版, Value)
        End Set
    End Property

    Public Property 不用刀模() As Boolean
        Get
            Return ((stated And E1_工單狀態.不用刀模) <> 0)
        End Get
        Set(ByVal Value As Boolean)
            ChangedStated(E1_工單狀態.不用刀模, Value)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The getter converts the stored Integer to E1_工單狀態.
    ''' </summary>
    Public Property 狀態() As E1_工單狀態
        Get
            Return stated
        End Get
        Set(ByVal Value As E1_工單狀態)
            ' Any value not numerically below 作廢 throws ApplicationException and leaves the stored
            ' bits unchanged.
            If Value < E1_工單狀態.作廢 Then
                stated = Value
            Else
                Throw New ApplicationException("設定值包含作廢狀態 !")
            End If
        End Set
    End Property

    ''' <summary>
    ''' First sets bit f with Or. When value is False, it then flips the bit with Xor, and because
    ''' the bit is known to be set, this always clears it. Example: stated = 5 and f = 4 gives 5 Or
    ''' 4 = 5, which stays 5 for True or becomes 5 Xor 4 = 1 for False.
    ''' </summary>
    Private Sub ChangedStated(ByVal f As E1_工單狀態, ByVal value As Boolean)
        stated = (stated Or f)
        If Not value Then stated = stated Xor f
    End Sub

End Structure

End Namespace
