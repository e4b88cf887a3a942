''' <summary>The start job and the activation key entry on SysStartUp.</summary>
Public Class StartTests

    <Fact>
    Public Sub FirstStartAsksLicenceGivesFourteenDaysAndContinueOpensMainMenu()
        ' The databases are reset first so this start finds no trial written; the second start
        ' below relies on what this first start wrote.
        FreshDatabases()
        OnUi(Sub()
                 Dim days As String = Nothing, licence As Boolean
                 ' StartProgram hands back the days left and whether the licence was shown through
                 ' its arguments, so both are read after it returns.
                 Dim menu As GalsaBex.MainMenu = StartProgram(days, Nothing, licence)
                 Assert.True(licence)
                 Assert.Equal("14", days)
                 Assert.True(v_HasLogOn)
                 Assert.Equal("TRIAL MODE", v_UserIDlicense)
                 Assert.True(menu.Visible)
                 menu.Close()
                 ' The next start finds the trial written and shows the days left without the licence.
                 menu = StartProgram(days, Nothing, licence)
                 Assert.False(licence)
                 Assert.Equal("14", days)
                 Assert.True(menu.Visible)
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub MistypedKeyIsRefusedAndFourthTryLocksTheScreen()
        FreshDatabases()
        OnUi(Sub()
                 Dim messages As New List(Of String)
                 Dim tries As Integer = 0
                 Dim days As String = Nothing
                 Dim menu As GalsaBex.MainMenu = StartProgram(days,
                     Function(f)
                         Dim key As TextBox = Find(Of TextBox)(f, "m_ActivationKey")
                         If tries >= 4 Then Return False
                         tries += 1
                         ' The first key contains a letter and the later ones are all digits; both
                         ' kinds are refused, as the first two messages show.
                         key.Text = If(tries = 1, "12A4-5678-9012-3456", "1234-5678-9012-3456")
                         ' Leaving the box checks the key; the message it shows is answered.
                         Using answerer As New DialogAnswerer(Function(m) False)
                             ' OnLeave is protected, so it is called through reflection to raise
                             ' Leave on the key box without moving focus.
                             GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(key, {EventArgs.Empty})
                             messages.AddRange(answerer.Messages)
                         End Using
                         ' Apply stays disabled after each refused key.
                         Assert.False(Find(Of Button)(f, "CmdApply").Enabled)
                         ' The first three tries return True while the screen is still usable;
                         ' from the fourth on, the callback returns False at once.
                         If tries < 4 Then Return True
                         Assert.False(key.Enabled)
                         ' With the key box and Continue both disabled, nothing on the screen can
                         ' close it, so the test closes the form itself.
                         Assert.False(Find(Of Button)(f, "CmdContinue").Enabled)
                         f.Close()
                         Return True
                     End Function)
                 Assert.Equal(4, tries)
                 Assert.StartsWith("The Activation Key you entered 12A4-5678-9012-3456 is Incorrect.", messages(0))
                 Assert.StartsWith("The Activation Key you entered 1234-5678-9012-3456 is Incorrect.", messages(1))
                 ' The fourth message is the time-out, and the third refusal at index 2 is not
                 ' checked.
                 Assert.StartsWith("Activation Session has timed out...", messages(3))
                 ' A locked screen logs no one on, so the main menu closes itself.
                 Assert.False(v_HasLogOn)
                 Assert.False(menu.Visible)
             End Sub)
    End Sub

End Class
