Imports System.Text.RegularExpressions

''' <summary>The licence form (demo), the program's main form.</summary>
Public Class LicenceTests
    Inherits ProgramTest

    <Fact>
    Public Sub DemoStateFillsFourProgramCodes()
        ' Showing the form runs its Load against the licence copy that the base constructor reset
        ' to the demo state.
        Licence.Show()
        For Each code In {Licence.kod1, Licence.kod2, Licence.kod3, Licence.kod4}
            Assert.Matches("^[0-9A-F]+$", code.Text)
        Next
        Assert.False(Licence.Demomu_kontrol)
    End Sub

    <Fact>
    Public Sub WrongLicenceCodeLeavesTheDemoState()
        Licence.Show()
        Licence.code1.Text = "1" : Licence.code2.Text = "2" : Licence.code3.Text = "3" : Licence.code4.Text = "4"
        Dim shown = Messages(Sub() Licence.btnSave.PerformClick())
        Assert.Empty(shown)
        Assert.False(Licence.Demomu_kontrol)
        Assert.True(Licence.Visible)
        ' The drive-letter path resolves under OLEDB_DRIVE_C, the temporary copy. SQLite returns
        ' integers as Long, hence 1L, so the wrong code changed nothing.
        Assert.Equal(1L, Sql("C:\WINDOWS\EEPO\dontdelete.mdb", "select demo from Demokontrol"))
    End Sub

    <Fact>
    Public Sub DemoButtonOpensThePanelInDemoMode()
        Licence.Show()
        Dim shown = Messages(Sub() Licence.passdemo.PerformClick())
        Assert.False(Licence.Visible)
        Dim panel = Application.OpenForms.OfType(Of SelriDex.Form1).Single()
        Assert.True(panel.Visible)
        ' Options still name NoPort, a path that does not exist, so the panel's Load warns about
        ' the port.
        Assert.Equal({"UYARI|Port Başka Bir Program Tarafından Kullanılıyor.Lütfen Programı Kapatım Tekrar Deneyin !"}, shown)
        panel.TextBox1.Text = "2"
        Assert.Equal({"UYARI|Demo Sürümü Kullandığınız İçin İşleme Devam Edemiyorsunuz !"}, Messages(Sub() panel.valid_led_sn.PerformClick()))
    End Sub
End Class
