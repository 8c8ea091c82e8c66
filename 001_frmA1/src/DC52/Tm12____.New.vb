' Adds two read-only string properties that pass the byte fields _進度配件 and _進度加工 through
' Data_Module.Data_進度東莞 for binding. Neither property raises its own PropertyChanged event; only
' the underlying byte setters notify, and they do so under their own names.
Imports System.ComponentModel

Namespace DC52
Partial Public Class Tm12配件加工
    '---[進度東莞-K5] Start
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 進度配件S As String
        Get
            Return Data_Module.Data_進度東莞(Me._進度配件)
        End Get
    End Property
    <RefreshProperties(RefreshProperties.Repaint)>
    <Bindable(True)>
    Public ReadOnly Property 進度加工S As String
        Get
            Return Data_Module.Data_進度東莞(Me._進度加工)
        End Get
    End Property
    '---[進度東莞-K5] End
End Class
End Namespace
