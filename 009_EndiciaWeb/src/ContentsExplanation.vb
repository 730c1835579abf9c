' Shows a dialog for choosing a contents type and typing an explanation. On load it clears the
' text box, sets its Tag to False and checks the radio button that matches ContentsType, falling
' back to Other. Clicking any option writes its caption back to ContentsType with the spaces
' removed. Apply sets the text box Tag to True before closing and Exit sets it to False, so Tag
' records whether the form was confirmed.
Imports CommonCode

Public Class ContentsExplanation
    Public ContentsType As String
    Private Sub ContentsExplanation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtExplanation.Tag = False
            txtExplanation.Text = String.Empty
            set_ContentType()
            txtExplanation.Select()
        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load Endicia " & Text & " form...", "")
        End Try
    End Sub

    Private Sub set_ContentType()
        ' Matching ignores case; if ContentsType is Nothing this line throws, and the Load
        ' handler's catch reports the error.
        Select Case ContentsType.ToUpper
            Case "GIFT"
                optGift.Checked = True
            Case "DOCUMENTS"
                optDocuments.Checked = True
            Case "SAMPLE"
                optSample.Checked = True
            Case "RETURNEDGOODS"
                optReturnedGoods.Checked = True
            Case "HUMANITARIANDONATION"
                optDonation.Checked = True
            Case "MERCHANDISE"
                optMerchandise.Checked = True
            Case Else
                optOther.Checked = True
        End Select
    End Sub
    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        txtExplanation.Tag = True
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        txtExplanation.Tag = False
        Me.Close()
    End Sub

    Private Sub optGift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDocuments.Click, optDonation.Click, optMerchandise.Click, optOther.Click, optReturnedGoods.Click, optSample.Click, optGift.Click
        Try
            Dim ctl As RadioButton = DirectCast(sender, RadioButton)
            ' Removing the spaces turns a two-word caption into one word, which can match the
            ' Select cases above when the form is reloaded.
            If ctl.Checked Then ContentsType = ctl.Text.Replace(" ", "")

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to record the Contents Type selected...", "")
        End Try

    End Sub
End Class
