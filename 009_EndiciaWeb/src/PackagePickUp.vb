' Lets the user pick a package pickup location and special instructions, then stores them in the
' database. On load, the combo box is filled from the shared _PickupLocations collection. The
' account ID from objEndiciaCredentials and the previously saved values are then shown. Apply
' builds an update query through sqlUpdate, runs it, and closes the form when the update succeeds.
Imports CommonCode
Imports CommonMsgBox
Imports DbCode

Public Class PackagePickUp

    Private Sub PackagePickUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Or (not OrElse) runs both loaders, so saved setup data is still shown when the
            ' location list is empty; if either returns False, Apply stays disabled.
            If Not load_PickupLocations() Or Not load_setupdata() Then     '' 11.11.2011
                cmdApply.Enabled = False
                Return
            End If

            cmbPickupLocation.Select()

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to load Endicia " & Me.Text & " form...", "")
        End Try
    End Sub

    Private Function load_PickupLocations() As Boolean

        For indx As Integer = 0 To _PickupLocations.Count - 1
            Dim oitem As _PickupLocation = _PickupLocations.Item(indx)

            Me.cmbPickupLocation.Items.Add(oitem)
        Next

        ' True only when at least one location was added, so an empty collection blocks saving.
        load_PickupLocations = (0 < cmbPickupLocation.Items.Count)
    End Function

    Private Function load_setupdata() As Boolean
        Dim reader As OleDb.OleDbDataReader = Nothing

        txtAccount.Text = String.Empty
        cmbPickupLocation.Text = String.Empty

        If (Not objEndiciaCredentials Is Nothing) Then
            txtAccount.Text = objEndiciaCredentials.AccountID

            ''retrieve the Pickup Location
            Dim pickupLoc As String = String.Empty
            Dim specialInst As String = String.Empty

            ' A failed lookup leaves the fields blank but is not treated as a failure; the method
            ' still returns True because credentials exist.
            If RaldeViaDb.Setup_GetPickUpInfo_forEndicia(pickupLoc, specialInst) Then
                ' Setting Text rather than SelectedItem shows the saved value even when it matches
                ' no listed location.
                Me.cmbPickupLocation.Text = pickupLoc
                Me.txtSpecialInstructions.Text = specialInst
            End If

            load_setupdata = True

        Else
            _MyMsgBox.Exclamational("Failed to load Endicia Account credentials!", "Can't Login!")
            load_setupdata = False
        End If
    End Function

    Private Function save_PickupLocation() As Boolean
        Dim sqlObj As New CommonCode.sqlUpdate
        Dim sql As String = String.Empty

        ' The string returned here is not kept and only the second call's result is executed, so
        ' this call can matter only through state held in sqlObj.
        sqlObj.Qry_UPDATE("ABButton1", cmbPickupLocation.Text, sqlObj.TXT_, True, _
            False, "Setup", "[ID]>0", 1)

        sql = sqlObj.Qry_UPDATE("ABButton2", txtSpecialInstructions.Text, sqlObj.TXT_, False, _
            True, "UNITS", "VLUID <> 0", 1)

        save_PickupLocation = RaldeViaDb.execute_cmd(sql)
    End Function
    Private Sub cmbPickupLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPickupLocation.SelectedIndexChanged
        Try

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to select new Pickup Location...", "")
        End Try
    End Sub

    Private Sub cmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdApply.Click
        Try
            ' Disabled during the save to block a second click, and re-enabled when the save
            ' returns False so the user can retry.
            cmdApply.Enabled = False

            If save_PickupLocation = True Then
                _MyMsgBox.Informational("New Pickup Location was changed Successfully!", "RaldeVia Software Inc.")
                Me.Close()
            End If

            cmdApply.Enabled = True

        Catch ex As Exception
            _MsgBox.ErrorMessage(ex, "Failed to save new Pickup Location...", "")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
