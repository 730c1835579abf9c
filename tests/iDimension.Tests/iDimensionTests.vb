''' <summary>005's dimensioner calls, as the Gateway makes them, against the device stand-in (stubs/QubeVu).</summary>
Public Class iDimensionTests

    ''' <summary>Starts the stand-in on a free port with the given measurement; address is its host:port.</summary>
    Private Function StartDevice(ByVal measurement As String, ByRef address As String) As Process
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(dir, "stubs/QubeVu/qubevu.py"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Dim device = Process.Start(New ProcessStartInfo("python3", """" & dir & "/stubs/QubeVu/qubevu.py"" " & measurement) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        address = "127.0.0.1:" & device.StandardOutput.ReadLine()
        Return device
    End Function

    <Fact>
    Public Sub Measurement_ReachesEveryCall()
        Dim address As String = "", err As String = ""
        Dim a As String = "", b As String = "", c As String = ""
        Using device = StartDevice("--length 12.5 --width 8 --height 6.25 --units in --weight 12.5", address)
            Try
                Assert.True(init_iDimension(address, "5000", err))
                Assert.Equal("Ready", CheckStatus(err))
                Assert.True(GetDimensions(a, b, c, err))
                Assert.Equal({"12.5", "8", "6.25"}, {a, b, c})
                Assert.True(GetDimensionalUnits(a, b, c, err))
                Assert.Equal({"in", "in", "in"}, {a, b, c})
                Assert.True(GetWeightInOz(a, err))
                Assert.Equal("12.5", a)
                Assert.True(GetWeight_Raw(a, err))
                Assert.Equal("1250", a)
                Assert.True(GetScaleDisplayWeight(a, err))
                Assert.Equal("12.50", a)
                Assert.True(GetScaleWeightUnit(a, err))
                Assert.Equal("oz", a)
                Assert.Equal("", err)
            Finally
                device.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub DeviceErrors_FailTheCalls_WithTheirText()
        Dim address As String = "", err As String = "", weight As String = ""
        ' A device that has measured nothing answers with its own error.
        Using device = StartDevice("", address)
            Assert.False(init_iDimension(address, "5000", err))
            Assert.Equal("No measurement captured", err)
            err = ""
            Assert.False(GetWeightInOz(weight, err))
            Assert.Equal("No measurement captured", err)
            device.Kill()
            device.WaitForExit()
        End Using

        ' A device that is gone: the error is shown under the call's name and err holds its text.
        Dim shown As String = Nothing
        err = ""
        UI.OnForm("MessageBoxForm", Sub(f) shown = f.Text, "OK")
        Assert.False(init_iDimension(address, "5000", err))
        Assert.Equal(0, UI.Pending)
        Assert.Equal("CheckStatus", shown)
        Assert.NotEqual("", err)
    End Sub

End Class
