Imports CommonCode

Public Class PackageStatus

#Region "Form Events"

    ''' <summary>
    ''' Form is closing, null out any variables used on this form
    ''' </summary>
    Private Sub PackageStatus_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        'Unload Tracks Collection
        _EndiciaWeb.tracks = Nothing

    End Sub

    ''' <summary>
    ''' Form is loading, load all the tracking numbers in the form combobox. 
    ''' Select the first tracking number, just so the form looks good, 
    ''' it'll load the first tracking number status.
    ''' </summary>
    Private Sub PackageStatus_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        ' Setting SelectedIndex raises SelectedIndexChanged, which fills in the status. It is only
        ' set when the combo has items, since index 0 on an empty list throws. If tracks is
        ' Nothing, for example on a reopen after closing, the error is caught below.
        Try
            'Load all the tracking numbers
            If load_TrackingNumbers() Then
                'Select the first tracking number, to get the status of the first shipment in the combo box
                Me.cmbTrackingNo.SelectedIndex = 0
            End If

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load Endicia " & Me.Text & " form...", "")
        End Try

    End Sub

#End Region

#Region "Populate/Load Tracking and Status Functions"

    ''' <summary>
    ''' This will populate the Tracking Number combo box with all the tracking numbers
    ''' in the field tracking collection.
    ''' </summary>
    Private Function load_TrackingNumbers() As Boolean

        'Add each of the tracking numbers in the list to the tracking combo box
        For i As Integer = 0 To _EndiciaWeb.tracks.Count - 1
            Dim t As _EndiciaWeb.PICNumber = _EndiciaWeb.tracks(i)
            ' The PICNumber object itself is stored, so select_TrackingNumber can cast
            ' SelectedItem back.
            cmbTrackingNo.Items.Add(t)
        Next

        'Just make sure we added a tracking number to the combo box
        Return cmbTrackingNo.Items.Count > 0

    End Function

    ''' <summary>
    ''' Shows the status of the Tracking Number selected in the combo box:
    ''' the latest status in the label and the numbered status history in the textbox.
    ''' </summary>
    Private Function select_TrackingNumber(ByVal index As Integer) As Boolean

        If index <= cmbTrackingNo.Items.Count - 1 Then
            ' The status comes from SelectedItem; index only gates this block.
            Dim t As _EndiciaWeb.PICNumber = CType(cmbTrackingNo.SelectedItem, _EndiciaWeb.PICNumber)
            lblLatestStatus.Text = t.Status

            ' Clear first so the previous shipment's history is not kept. Numbering starts at 1:
            ' two entries give "(1) a" and "(2) b", each on its own line.
            txtCompleteStatus.Text = String.Empty
            'Put the whole status breakdown in the textbox
            For x As Integer = 0 To t.StatusBreakdown.Count - 1
                'Add the status line # in () then the status.
                txtCompleteStatus.Text &= String.Format("({0}) {1}{2}", x + 1, t.StatusBreakdown(x), Environment.NewLine)
            Next
        End If

        ' True only when index is still the combo's current selection.
        Return index = cmbTrackingNo.SelectedIndex

    End Function

#End Region

#Region "Form Control Events"

    ''' <summary>
    ''' Selected a new tracking number, populate the status form
    ''' </summary>
    Private Sub cmbTrackingNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTrackingNo.SelectedIndexChanged

        Try
            select_TrackingNumber(cmbTrackingNo.SelectedIndex)

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to populate Tracking information...", "")
        End Try

    End Sub


    ''' <summary>
    ''' User wants to exit the form
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

#End Region

End Class
