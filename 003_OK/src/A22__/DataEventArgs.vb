' Three EventArgs classes carry change details read-only: which price-table row changed and by
' what DataRowAction, or which 計價公式 or 單價依據 value now applies. Each value is set only in its
' constructor.
Imports Vic

Namespace A22價目
Public Class RowChangedEventArgs
    Inherits EventArgs
    Private m_table As String
    Private m_action As DataRowAction
    Sub New(ByVal table As 價目表列, ByVal action As DataRowAction)
        ' The enum is kept as the text of its integer value, and the 價目表列 property converts that
        ' text back to the enum when read.
        Me.m_table = CInt(table)
        Me.m_action = action
    End Sub
    Public ReadOnly Property 價目表列() As 價目表列
        Get
            Return m_table
        End Get
    End Property
    Public ReadOnly Property Action() As DataRowAction
        Get
            Return Me.m_action
        End Get
    End Property
End Class
Public Class 牌價表ChangedEventArgs
    Inherits EventArgs
    Private m_type As E2_計價公式
    Sub New(ByVal stype As E2_計價公式)
        Me.m_type = stype
    End Sub
    Public ReadOnly Property 計價公式() As E2_計價公式
        Get
            Return Me.m_type
        End Get
    End Property
End Class
Public Class 單價依據ChangedEventArgs
    Inherits EventArgs
    Private m_type As E2_單價依據
    Sub New(ByVal stype As E2_單價依據)
        Me.m_type = stype
    End Sub
    Public ReadOnly Property 單價依據() As E2_單價依據
        Get
            Return Me.m_type
        End Get
    End Property
End Class
End Namespace
