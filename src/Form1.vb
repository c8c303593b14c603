''' <summary>
''' Three click handlers each append labeled lines built from Application properties to their own
''' text box, so repeated clicks add more copies instead of replacing earlier output. Each handler
''' catches any exception and shows its message in an error dialog.
''' </summary>
Public Class Form1

    Private Sub btnObterInfo_Click(sender As Object, e As EventArgs) Handles btnObterInfo.Click
        Try
            ' Each &= reassigns the whole Text, so the box is rewritten once per line; the padded
            ' labels keep the values aligned in a fixed-width font.
            txtDados.Text &= "CommonAppDataPath    : " & Application.CommonAppDataPath & vbCrLf
            txtDados.Text &= "ExecutablePath       : " & Application.ExecutablePath & vbCrLf
            txtDados.Text &= "LocalUserAppDataPath : " & Application.LocalUserAppDataPath & vbCrLf
            txtDados.Text &= "StartupPath          : " & Application.StartupPath & vbCrLf
            txtDados.Text &= "UserAppDataPath      : " & Application.UserAppDataPath & vbCrLf
        Catch ex As Exception
            ' If a later property read throws, the lines appended before it stay in the box.
            MessageBox.Show("Erro : " & ex.Message, _
                            "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnIdioma_Click(sender As Object, e As EventArgs) Handles btnIdioma.Click
        Try
            ' Output goes to txtInfo1, separate from the path list in txtDados.
            txtInfo1.Text &= "CurrentCulture       : " & Application.CurrentCulture.ToString & vbCrLf
            txtInfo1.Text &= "CurrentInputLanguage : " & Application.CurrentInputLanguage.ToString & vbCrLf
        Catch ex As Exception
            MessageBox.Show("Erro : " & ex.Message, _
                           "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnEmpresaProduto_Click(sender As Object, e As EventArgs) Handles btnEmpresaProduto.Click
        Try
            ' Product details accumulate in txtInfo2, the third box.
            txtInfo2.Text &= "CompanyName    : " & Application.CompanyName.ToString & vbCrLf
            txtInfo2.Text &= "ProductName    : " & Application.ProductName.ToString & vbCrLf
            txtInfo2.Text &= "ProductVersion : " & Application.ProductVersion.ToString & vbCrLf
        Catch ex As Exception
            MessageBox.Show("Erro : " & ex.Message, _
                          "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
