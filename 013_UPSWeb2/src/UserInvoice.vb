' Dialog handlers that either store the typed invoice on _UPSWeb and close, or clear its
' user-agreement flag and close.
Imports CommonCode

Public Class UserInvoice

    Private Sub cmdFinish_Click(sender As Object, e As EventArgs) Handles cmdFinish.Click
        Try
            ' A new invoice is assigned even with no number typed, so earlier values are discarded
            ' and its fields stay at defaults.
            _UPSWeb.UPSInvoice = New StoreOwnerUPSInvoice()
            If (txtInvoiceNo.Text.Length > 0) Then
                With _UPSWeb.UPSInvoice
                    .InvoiceNumber = txtInvoiceNo.Text
                    .InvoiceDate = txtInvoiceDate.Value
                    .CurrencyCode = "USD"
                    ' Val reads the leading numeric part, so "12.5x" gives 12.5 and text with no
                    ' leading number gives 0.
                    .InvoiceAmount = Val(txtInvoiceAmount.Text)
                    .ControlID = txtInvoiceControlID.Text
                End With
            End If
            Me.Close()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex.Message, "Failed to save UPS Invoice information...", "")
        End Try
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        ' Only Cancel marks the agreement as not accepted; Finish leaves this flag unchanged.
        _UPSWeb.IsUserAgreementAccepted = False
        Me.Close()
    End Sub
End Class
