' Shows the nullable 生產方式 code as its EH_生產方式 name for data binding, and falls back to 不傳檔 when no
' value is set.
Namespace DC21
Partial Public Class LSX21廠商H

    <ComponentModel.RefreshProperties(ComponentModel.RefreshProperties.Repaint)> _
    <System.ComponentModel.Bindable(True)> _
    Public ReadOnly Property 生產方式S() As String
        Get
            If _生產方式.HasValue Then
                ' A number with no matching enum member is shown as its digits.
                Return CType(_生產方式.Value, EH_生產方式).ToString  'value to str
            Else
                Return EH_生產方式.不傳檔.ToString  'ini
            End If
        End Get
    End Property
End Class
End Namespace
