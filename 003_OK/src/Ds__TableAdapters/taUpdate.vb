' Runs one parameterized UPDATE on B9C工單明細 that sets 進度, 完成日期, 完成數量, 應付月份, 付款備註 and 工作說明 for the
' row whose 序號 matches. The command and its SqlConnection are created lazily on first access to
' CommandCollection. The constructor triggers that creation and then replaces the connection
' string with the one passed in. UpdateB9C進度 copies its arguments into the parameters by position,
' turns Nothing into DBNull, and keeps the connection open only for the call if it was closed
' before.
Namespace Ds進度TableAdapters
    
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.ToolboxItemAttribute(true)>  _
    Public Class taUpdate
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Holds the single command; it is Nothing until InitCommandCollection runs.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.IDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.IDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' An upper bound of 0 gives exactly one element.
            Me._commandCollection = New Global.System.Data.IDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The connection starts with My.MySettings.Default.ConnString, and the constructor
            ' overwrites that right afterward.
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Connection = New Global.System.Data.SqlClient.SqlConnection(My.MySettings.Default.ConnString)
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).CommandText = "UPDATE  B9C工單明細"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET "& _ 
                "          進度 = @進度, 完成日期 = @日期, 完成數量 = @數量, 應付月份 = @月份, 付款備註 = @付款備"& _ 
                "註, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                " 工作說明 = @工作說明"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (序號 = @序號)"
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the order UpdateB9C進度 indexes them, 0 through 6. Reordering
            ' them would put values into the wrong columns. Source column and row version matter
            ' only when an adapter fills the parameters from a DataRow, which does not happen
            ' here.
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@進度", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "進度", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@日期", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "完成日期", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@數量", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "完成數量", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @月份 is Char with size 4, so SqlClient cuts a longer 月份 string to four characters.
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@月份", Global.System.Data.SqlDbType.[Char], 4, Global.System.Data.ParameterDirection.Input, 0, 0, "應付月份", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Both text parameters are NVarChar with size 100, so longer strings are truncated to
            ' 100 characters before they are sent.
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@付款備註", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "付款備註", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@工作說明", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "工作說明", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            CType(Me._commandCollection(0),Global.System.Data.SqlClient.SqlCommand).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@序號", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "序號", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function UpdateB9C進度(ByVal 進度 As Byte, ByVal 日期 As Global.System.Nullable(Of Date), ByVal 數量 As Integer, ByVal 月份 As String, ByVal 付款備註 As String, ByVal 工作說明 As String, ByVal 序號 As Integer) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = CType(Me.CommandCollection(0),Global.System.Data.SqlClient.SqlCommand)
            command.Parameters(0).Value = CType(進度,Byte)
            ' A Nothing date is sent as DBNull, so the column becomes NULL. Update完成日期 depends on
            ' this when it clears the completion date.
            If (日期.HasValue = true) Then
                command.Parameters(1).Value = CType(日期.Value,Date)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            command.Parameters(2).Value = CType(數量,Integer)
            ' Nothing strings become DBNull here and for the two text parameters below.
            If (月份 Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(月份,String)
            End If
            If (付款備註 Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(付款備註,String)
            End If
            If (工作說明 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(工作說明,String)
            End If
            command.Parameters(6).Value = CType(序號,Integer)
            ' The prior state is saved so that the connection is closed afterward only if this
            ' call opened it. A connection the caller already opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function

        ''' <summary>
        ''' Reading CommandCollection here builds the command, so the passed connection string
        ''' replaces the settings value before any update runs.
        ''' </summary>
        Public Sub New(ByVal conn As String)
            MyBase.New
            Me.CommandCollection(0).Connection.ConnectionString = conn
        End Sub
    End Class
End Namespace
