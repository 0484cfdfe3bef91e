' Drives a real Form1, shown so that its buttons take clicks, on a small folder tree:
' raiz/pa (a.txt, b.log), raiz/pb/pc, raiz/outro.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own random folder under the temp path, so the trees of different tests
    ''' never mix.
    ''' </summary>
    Private ReadOnly raiz As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New VBNET_Arquivos.Form1()
    ' Closes a message box that a listing shows, so that the test goes on.
    Private WithEvents fechador As New Windows.Forms.Timer With {.Interval = 200, .Enabled = True}

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(raiz, "pa"))
        Directory.CreateDirectory(Path.Combine(raiz, "pb", "pc"))
        Directory.CreateDirectory(Path.Combine(raiz, "outro"))
        File.WriteAllText(Path.Combine(raiz, "pa", "a.txt"), "")
        File.WriteAllText(Path.Combine(raiz, "pa", "b.log"), "")
        form.Show()
        form.txtDiretorioRaiz.Text = raiz
    End Sub

    ''' <summary>
    ''' Closes every open form except the one under test. ToArray copies the list first, because
    ''' closing a form changes OpenForms while it is being looped over.
    ''' </summary>
    Private Sub FecharMensagens() Handles fechador.Tick
        For Each janela In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().Where(Function(f) f IsNot form).ToArray()
            janela.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Gives the owner back full rights on the whole tree before deleting it, because
        ' RamosDaListagem leaves pb with no permissions and the delete could not get into it.
        Diagnostics.Process.Start("chmod", "-R u+rwx " & raiz).WaitForExit()
        fechador.Dispose()
        form.Dispose()
        Directory.Delete(raiz, True)
    End Sub

    Private Function ListarDiretorios(criterio As String, todos As Boolean) As String()
        form.txtCriterioDiretorio.Text = criterio
        form.chkOpcao.Checked = todos
        form.btnListarDiretorios.PerformClick()
        ' Strips the root and its separator from each full path and sorts the result, so the order
        ' of the listing does not matter; raiz/pb/pc becomes pb/pc.
        Return form.lbDiretorios.Items.Cast(Of String)().Select(Function(d) d.Substring(raiz.Length + 1)).OrderBy(Function(d) d).ToArray()
    End Function

    Private Function ListarArquivos(pasta As String, criterio As String) As String()
        ' Picks the folder by its full path, so ListarDiretorios must run first and put that
        ' folder in the list.
        form.lbDiretorios.SelectedItem = Path.Combine(raiz, pasta)
        form.txtCriterioArquivo.Text = criterio
        form.btnListarArquivos.PerformClick()
        Return form.lbArquivos.Items.Cast(Of String)().OrderBy(Function(a) a).ToArray()
    End Function

    <Fact>
    Public Sub ListarDiretoriosListaAsPastasDoCriterioNoTopo()
        Assert.Equal({"pa", "pb"}, ListarDiretorios("p*", False))
        Assert.Equal("2 Diretórios encontrados.", form.lblDiretorios.Text)
        Assert.True(form.btnListarArquivos.Enabled)
    End Sub

    <Fact>
    Public Sub ListarArquivosListaOsNomesDoCriterioNaPastaSelecionada()
        ListarDiretorios("p*", False)
        Assert.Equal({"a.txt"}, ListarArquivos("pa", "*.txt"))
        Assert.Equal("1 Arquivos encontrados.", form.lblArquivos.Text)
    End Sub

    <Fact>
    Public Sub RamosDaListagem()
        ' With the option checked the search goes into subfolders, so pb/pc shows up; outro does
        ' not match p*.
        Assert.Equal({"pa", "pb", Path.Combine("pb", "pc")}, ListarDiretorios("p*", True))
        Assert.Equal({"outro", "pa", "pb"}, ListarDiretorios("", False))
        Assert.Equal({"a.txt", "b.log"}, ListarArquivos("pa", ""))
        ' When nothing matches, the list holds one message line instead of names.
        Assert.Equal({"Nenhum arquivo encontrado"}, ListarArquivos("pb", "*.txt"))
        ' A subfolder that can't be read is skipped; the rest are still listed.
        Diagnostics.Process.Start("chmod", "0 " & Path.Combine(raiz, "pb")).WaitForExit()
        Assert.Equal({"pa", "pb"}, ListarDiretorios("p*", True))
    End Sub
End Class
