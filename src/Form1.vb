Imports Microsoft.Win32
''' <summary>
''' Fills the list box with the DisplayName of each subkey under the machine-wide Uninstall registry
''' key and shows how many it found; the deferred query opens each subkey only as the loop reaches
''' it, and the loop closes it.
''' </summary>
Public Class Form1
    Dim regkey As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
    Private Sub btnExibir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExibir.Click
        ' Clearing first keeps repeated clicks from appending duplicate names.
        lstbAplicacoes.Items.Clear()
        Dim total As Integer = 0
        Using regkeyPC As RegistryKey = Registry.LocalMachine.OpenSubKey(regkey)
            Dim query = From p In regkeyPC.GetSubKeyNames()
                        Let subchave = regkeyPC.OpenSubKey(p)
                        Let app = subchave.GetValue("DisplayName")
                        Select New With {.Aplicacao = app, .Subchave = subchave}

            For Each ProgramaInstalado In query
                ' Subkeys without a DisplayName are neither listed nor counted.
                If (Not ProgramaInstalado.Aplicacao Is Nothing) Then
                    lstbAplicacoes.Items.Add(ProgramaInstalado.Aplicacao)
                    total = total + 1
                End If
                ' Runs for every subkey, named or not, so each one the query opened is released.
                ProgramaInstalado.Subchave.Close()
            Next

        End Using

        lblmsg.Text = total & " Aplicações instaladas "

    End Sub
End Class
