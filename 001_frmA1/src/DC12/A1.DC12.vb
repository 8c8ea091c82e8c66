' Adds bindable display properties to two partial data classes: a selection flag held in a private
' field, and computed address and distance values built on each read.
Imports System.ComponentModel
Imports System.Data.Linq.Mapping

Imports Vic

Namespace DC12

    Partial Public Class X18潛在客戶

        Private m_check As Boolean = False
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public Property 選() As Boolean
            Get
                Return m_check
            End Get
            Set(value As Boolean)
                m_check = value
            End Set
        End Property

    End Class

    Partial Public Class LS收貨人


        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 市鎮地址() As String
            Get
                ' Each part goes through VFunction.IsNull with an empty-string fallback before the
                ' county/town part and the delivery address are joined.
                Return VFunction.IsNull(縣市鄉鎮, "") & VFunction.IsNull(送貨地址, "")
            End Get
        End Property
        <Bindable(True), RefreshProperties(RefreshProperties.Repaint)> _
        Public ReadOnly Property 公里數() As Integer
            Get
                ' Calls Data_X12公里數_取得 with this record's _序 on every read; nothing is cached.
                Return Data_X12公里數_取得(_序)
            End Get
        End Property

    End Class

End Namespace
