Namespace A00系統
Partial Public Class 作廢DataTier
    Inherits Vic.DataTierBase

    Friend WithEvents ds系統 As Ds系統
    Friend WithEvents ta工單 As Ds系統TableAdapters.ta作廢工單
    Friend WithEvents ta估價 As Ds系統TableAdapters.ta作廢估價

    Friend bs工單 As BindingSource
    Friend bs估價 As BindingSource
    Friend bs作廢 As BindingSource

    Protected Overrides Sub ChangeConnString()
        ta工單.Connection.ConnectionString = Vic.VFunction.ConnString
        ta估價.Connection.ConnectionString = Vic.VFunction.ConnString
    End Sub

    Public Overrides Function FillAll() As Integer
    End Function

    Protected Overrides Function Initialize() As System.Data.DataSet
        ds系統 = New Ds系統
        ds系統.DataSetName = "ds作廢"

        ta工單 = New Ds系統TableAdapters.ta作廢工單
        ta估價 = New Ds系統TableAdapters.ta作廢估價

        Return ds系統
    End Function

#Region "作廢工單"
    Public ReadOnly Property BindingSource工單() As BindingSource
        Get
            If bs工單 Is Nothing Then
                bs工單 = New BindingSource(ds系統, ds系統.作廢工單.TableName)
            End If
            Return bs工單
        End Get
    End Property

    Public Function FillBy工單() As Integer
        Try
            ds系統.作廢工單.Clear()
            ta工單.Fill(ds系統.作廢工單)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "作廢估價單"
    Public ReadOnly Property BindingSource估價() As BindingSource
        Get
            If bs估價 Is Nothing Then
                bs估價 = New BindingSource(ds系統, ds系統.作廢估價.TableName)
            End If
            Return bs估價
        End Get
    End Property

    Public Function FillBy估價單() As Integer
        Try
            ds系統.作廢估價.Clear()
            ta估價.Fill(ds系統.作廢估價)
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

End Class
End Namespace
