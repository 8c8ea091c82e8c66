' The members that ta權限等級 and ta權限內容 (Ds__.18.Designer.vb) read but no piece of the designer file held:
' Adapter and DefaultConnection, written as the TableAdapter designer writes them.
Namespace Ds人事TableAdapters

    Partial Public Class ta權限等級

        ''' <summary>
        ''' The adapter is built lazily. The first read calls InitAdapter, which fills _adapter, and
        ''' later reads return that same adapter, so every fill and update on this instance shares
        ''' its commands and mappings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property DefaultConnection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Each read creates a new connection through CreateNewConnection and sets its
                ' connection string from the ConnString setting. Nothing here opens, caches or
                ' disposes that connection, so the caller owns it.
                Dim conn As Global.System.Data.SqlClient.SqlConnection = Me.CreateNewConnection
                conn.ConnectionString = Global.OK.My.MySettings.Default.ConnString
                Return conn
            End Get
        End Property
    End Class

    Partial Public Class ta權限內容

        ''' <summary>
        ''' This is the same lazy pattern as in ta權限等級: InitAdapter runs only while _adapter is
        ''' still Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property DefaultConnection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' As in ta權限等級, every read returns a new connection bound to ConnString, not a
                ' shared one.
                Dim conn As Global.System.Data.SqlClient.SqlConnection = Me.CreateNewConnection
                conn.ConnectionString = Global.OK.My.MySettings.Default.ConnString
                Return conn
            End Get
        End Property
    End Class
End Namespace
