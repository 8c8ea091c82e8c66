' Extends the B0A製程科目 partial class with bindable properties: a Boolean flag and read-only enum
' views of its 計價公式 and 製程大綱 values; B1A一般牌價 gains no members here.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Data.SqlClient

Namespace DC24
    Partial Public Class B0A製程科目
        ''' <summary>
        ''' Repaint makes a property grid redraw after this value changes; the flag starts False
        ''' through m_check.
        ''' </summary>
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(ByVal value As Boolean)
                m_check = value
            End Set
        End Property
        Private m_check As Boolean = False
        <RefreshProperties(RefreshProperties.Repaint), Bindable(True)> _
        Public ReadOnly Property 計價公式E() As Vic.E2_計價公式
            Get
                ' Computed again on every read, so it follows later changes to 計價公式.
                Return Vic.Func.EnumParse(Of Vic.E2_計價公式)(計價公式)
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 製程大綱S() As String
            Get
                ' If the value matches no Vic.E2_製程大綱 member, ToString returns the number instead
                ' of a name.
                Return CType(製程大綱, Vic.E2_製程大綱).ToString
            End Get
        End Property
    End Class

    Partial Public Class B1A一般牌價

    End Class
End Namespace
