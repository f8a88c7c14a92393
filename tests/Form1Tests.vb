Imports System.IO
Imports System.Windows.Forms
Imports ListandoAplicacoesInstaladas_VB
Imports Xunit

Public Class Form1Tests
    ' Two subkeys with a DisplayName and one without, in a store of the test's own.
    <Fact>
    Public Sub ClickListsEachNamedApplicationOnceAndCountsOnlyThose()
        ' A random folder under the temp path gives this run a registry store of its own, apart
        ' from other runs.
        Dim store = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim uninstall = Path.Combine(store, "LocalMachine/software/microsoft/windows/currentversion/uninstall")
        ' Each entry reads subkey|value name|value data, and "c" has only a Publisher, so it must
        ' be neither listed nor counted.
        For Each entry In {"a|DisplayName|App A", "b|DisplayName|App B", "c|Publisher|Nobody"}
            Dim parts = entry.Split("|"c)
            Directory.CreateDirectory(Path.Combine(uninstall, parts(0)))
            File.WriteAllText(Path.Combine(uninstall, parts(0), "values.xml"),
                              $"<values><value name=""{parts(1)}"" type=""string"">{parts(2)}</value></values>")
        Next
        ' This is set before the form exists so its registry reads under Mono come from this
        ' store.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)

        Using form As New Form1()
            form.Show()
            Dim button = CType(form.Controls.Find("btnExibir", True)(0), Button)
            button.PerformClick()
            ' A second click checks that the list is rebuilt rather than appended to.
            button.PerformClick()
            Dim list = CType(form.Controls.Find("lstbAplicacoes", True)(0), ListBox)
            ' The names are sorted first, so the order in which subkeys are enumerated doesn't
            ' matter.
            Assert.Equal({"App A", "App B"}, list.Items.Cast(Of String)().OrderBy(Function(name) name))
            ' The count is 2, not 3, and the text keeps its trailing space.
            Assert.Equal("2 Aplicações instaladas ", form.Controls.Find("lblmsg", True)(0).Text)
        End Using
        ' The recursive delete removes every subkey folder and values.xml written above.
        Directory.Delete(store, True)
    End Sub
End Class
