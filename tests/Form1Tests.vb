''' <summary>
''' Tests Form1 with xUnit by showing the form, clicking a named button through Clicar and comparing
''' the named text box's text with lines built from the same Application or FileVersionInfo values
''' the form should report. The culture test changes the thread culture and restores it in Finally.
''' The last test runs the built assembly under mono and passes only if it is still running after
''' five seconds.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Both controls are found by Name among the form's direct controls; an unknown name yields
    ''' Nothing, so the cast or the Text read throws.
    ''' </summary>
    Private Shared Function Clicar(form As Form1, botao As String, caixa As String) As String
        CType(form.Controls(botao), Button).PerformClick()
        Return form.Controls(caixa).Text
    End Function

    <Fact>
    Public Sub ObterInfoAddsTheFivePathsOnEachClick()
        Using form As New Form1()
            form.Show()
            Dim linhas = "CommonAppDataPath    : " & Application.CommonAppDataPath & vbCrLf &
                         "ExecutablePath       : " & Application.ExecutablePath & vbCrLf &
                         "LocalUserAppDataPath : " & Application.LocalUserAppDataPath & vbCrLf &
                         "StartupPath          : " & Application.StartupPath & vbCrLf &
                         "UserAppDataPath      : " & Application.UserAppDataPath & vbCrLf
            Assert.Equal(linhas, Clicar(form, "btnObterInfo", "txtDados"))
            ' The second click must append to, not replace, the box's text, hence the five lines
            ' expected twice.
            Assert.Equal(linhas & linhas, Clicar(form, "btnObterInfo", "txtDados"))
        End Using
    End Sub

    <Fact>
    Public Sub IdiomaShowsTheThreadCultureAndInputLanguage()
        Dim cultura = Application.CurrentCulture
        ' Fixing pt-BR lets the expected text hard-code the culture name.
        Application.CurrentCulture = New Globalization.CultureInfo("pt-BR")
        Try
            Using form As New Form1()
                form.Show()
                Assert.Equal("CurrentCulture       : pt-BR" & vbCrLf &
                             "CurrentInputLanguage : " & Application.CurrentInputLanguage.ToString & vbCrLf,
                             Clicar(form, "btnIdioma", "txtInfo1"))
            End Using
        Finally
            Application.CurrentCulture = cultura
        End Try
    End Sub

    <Fact>
    Public Sub EmpresaProdutoShowsCompanyProductAndVersion()
        Dim programa = FileVersionInfo.GetVersionInfo(GetType(Form1).Assembly.Location)
        Using form As New Form1()
            form.Show()
            Assert.Equal("CompanyName    : " & programa.CompanyName & vbCrLf &
                         "ProductName    : " & programa.ProductName & vbCrLf &
                         "ProductVersion : " & programa.ProductVersion & vbCrLf,
                         Clicar(form, "btnEmpresaProduto", "txtInfo2"))
        End Using
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndKeepsRunning()
        ' The quotes keep a path containing spaces as one argument to mono.
        Dim inicio As New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using programa = Process.Start(inicio)
            ' True means the program exited within 5000 ms, which is the failure case.
            Dim terminou = programa.WaitForExit(5000)
            If Not terminou Then programa.Kill()
            ' Waiting after Kill ensures the process is gone before its standard error is read for
            ' the failure message.
            programa.WaitForExit()
            Assert.False(terminou, programa.StandardError.ReadToEnd())
        End Using
    End Sub
End Class
