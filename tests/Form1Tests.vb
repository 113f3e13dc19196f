Imports DATAtoASCII

Public Class Form1Tests
    <Fact>
    Sub Start_OpensInTrialModeAndSeedsTheLicenceValueOnce()
        OnUiThread(Sub()
                       Registry.CurrentUser.DeleteSubKeyTree("Software\GT\L2A", False)
                       Dim form As New Form1
                       Dim shown = Answering(Sub() form.Show(), Press("No"))

                       Assert.Contains("This version is limited to 25 lines of data.", shown.Single())
                       Assert.Equal("DATAtoASCII TRIAL v1.0.0", form.Text)
                       Assert.Equal({"asc", "csv", "igs", "las", "rtf", "step", "stl", "stp", "txt", "wrl", "x_t", "xyz"}, form.ComboBox1.Items.Cast(Of String))
                       Assert.Equal("csv", form.ComboBox1.Text)
                       Assert.Equal("TTTTTTTTTT", Registry.GetValue(LicenceKey, "LIB", Nothing))
                       form.Close()

                       Registry.SetValue(LicenceKey, "LIB", "KEPT")
                       Opened().Close()
                       Assert.Equal("KEPT", Registry.GetValue(LicenceKey, "LIB", Nothing))
                   End Sub)
    End Sub
End Class
