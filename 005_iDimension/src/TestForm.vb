Imports CommonCode

''' <summary>
''' The test screen: takes the device's address, runs each iDimension call on it and lists what
''' they return.
''' </summary>
Public Class TestForm

    ''' <summary>
    ''' a, b, c and err are shared by every call below, so each result line prints whatever the
    ''' variables hold once that call returns.
    ''' </summary>
    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        Dim err As String = ""
        Dim a As String = "", b As String = "", c As String = ""
        txtResult.Clear()
        Try
            ' txtTimeout.Text goes in as typed. When init fails, its err is shown on the same line
            ' and none of the other calls run.
            If Not init_iDimension(txtAddress.Text, txtTimeout.Text, err) Then
                txtResult.AppendText("init_iDimension: False  " & err)
                Return
            End If
            txtResult.AppendText("init_iDimension: True" & vbCrLf)
            txtResult.AppendText("CheckStatus: " & CheckStatus(err) & vbCrLf)
            txtResult.AppendText("GetDimensions: " & GetDimensions(a, b, c, err) & "  " & a & " x " & b & " x " & c & vbCrLf)
            txtResult.AppendText("GetDimensionalUnits: " & GetDimensionalUnits(a, b, c, err) & "  " & a & ", " & b & ", " & c & vbCrLf)
            txtResult.AppendText("GetWeightInOz: " & GetWeightInOz(a, err) & "  " & a & vbCrLf)
            txtResult.AppendText("GetWeight_Raw: " & GetWeight_Raw(a, err) & "  " & a & vbCrLf)
            txtResult.AppendText("GetScaleDisplayWeight: " & GetScaleDisplayWeight(a, err) & "  " & a & vbCrLf)
            txtResult.AppendText("GetScaleWeightUnit: " & GetScaleWeightUnit(a, err) & "  " & a & vbCrLf)
            ' err is printed once, after all the calls, so it shows whatever it holds after the
            ' last one rather than one message per line.
            txtResult.AppendText(err)
        Catch ex As Exception
            ' An exception from any call ends the run, and the lines already appended stay in
            ' txtResult.
            _MsgBox.ErrorMessage(ex, "TestForm", "iDimension")
        End Try
    End Sub

End Class
