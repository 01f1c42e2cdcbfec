Imports System.IO
Imports System.Reflection
Imports Prog = SimpleDuplicateFinder.My.MyProject

' The main window's start help, registration and close.
<Collection("Program")>
Public Class WindowTests

    <Fact>
    Public Sub StartHelpDontShowAgainBoxTurnsItsSettingOff()
        TestHelpers.FreshStart()
        ' FreshStart leaves start help switched on.
        Dim settings As DataRow = AppHelpers.AppDataSet.Tables(MaskNames.SettingsTableName).Rows(0)
        Assert.True(CBool(settings(MaskNames.StartHelpColumn)))
        ' The window is not created through ShowMainForm, which switches start help off, because
        ' here Load must show the help.
        Dim main As New Frm_DupFinder()
        ' Shown at start while the setting is on; closed with the box unchecked it stays on.
        Drive(Sub()
                  ' Show runs inside Drive's open action, so the modal help that Load shows is
                  ' handled by Drive's timer. Its step presses close, and Drive then closes any
                  ' modal still open.
                  main.Show()
                  Application.DoEvents()
              End Sub,
              Sub() Handler(Prog.Forms.Frm_StartHelp, "Btn_CloseStartHelp_Click"))
        Assert.True(CBool(settings(MaskNames.StartHelpColumn)))
        ' The help menu item opens it again; the box checked turns the setting off.
        Drive(Sub() Handler(main, "OnHelpClick"),
              Sub()
                  ' The checkbox belongs to the default My.Forms instance, the one the close
                  ' handler is called on.
                  Prog.Forms.Frm_StartHelp.DontShowCheckBox.Checked = True
                  Handler(Prog.Forms.Frm_StartHelp, "Btn_CloseStartHelp_Click")
              End Sub)
        Assert.False(CBool(settings(MaskNames.StartHelpColumn)))
        main.Close()
    End Sub

    <Fact>
    Public Sub RegistrationWithAMadeUpLicenceWritesItAndStaysUnlicensed()
        TestHelpers.FreshStart()
        ' The message-box timer closes any box that registration shows, so Drive's step does not
        ' block.
        Using main As Frm_DupFinder = TestHelpers.ShowMainForm(), messages As Timer = TestHelpers.DismissMessageBoxes()
            Drive(Sub() Handler(main, "ShowOptionsIfAllowed"),
                  Sub()
                      ' The machine key box is already filled when the dialog opens.
                      Assert.Equal(AppConstants._machineKey, Prog.Forms.Frm_Register.Txt_MachineKey.Text)
                      Prog.Forms.Frm_Register.Txt_License.Text = "MADE-UP-LICENCE-TEXT"
                      Handler(Prog.Forms.Frm_Register, "Btn_Register_Click")
                  End Sub)
        End Using
        ' The made-up text leaves the program unlicensed, yet the register handler still writes
        ' the text as given to the licence file.
        Assert.False(LicenseManager._isLicensed)
        Assert.Equal("MADE-UP-LICENCE-TEXT", File.ReadAllText(LicenseManager._licenseFilePath))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowSavesTheSettingsWhileItsSettingIsOn()
        TestHelpers.FreshStart()
        Using messages As Timer = TestHelpers.DismissMessageBoxes()
            ' The data file is deleted before each close. With saving off it stays absent, and
            ' with saving on the close writes it again.
            For Each saving As Boolean In {False, True}
                Dim main As Frm_DupFinder = TestHelpers.ShowMainForm()
                AppHelpers.AppDataSet.Tables(MaskNames.SettingsTableName).Rows(0)(ResourceStrings.DecodeString(-1519612511)) = saving
                ' 7 is the marker value that is read back after the next start.
                main.FileSizeToNumeric.Value = 7
                File.Delete(AppHelpers.DataFilePath)
                main.Close()
                Assert.Equal(saving, File.Exists(AppHelpers.DataFilePath))
            Next
        End Using
        ' The next start reads the value saved on close.
        TestHelpers.StartApplication()
        ' Only the second close saved, so the 7 read here comes from that save.
        Assert.Equal(7, CInt(AppHelpers.AppDataSet.Tables(MaskNames.SettingsTableName).Rows(0)(ResourceStrings.DecodeString(-1519598180))))
    End Sub

End Class
