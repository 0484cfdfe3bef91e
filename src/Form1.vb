Public Class Form1

    Private Sub btnListarDiretorios_Click(sender As Object, e As EventArgs) Handles btnListarDiretorios.Click
        lbDiretorios.Items.Clear()
        lblDiretorios.Text = String.Empty

        Try
            Dim raiz As String = IIf(txtDiretorioRaiz.Text = String.Empty, "c:\", txtDiretorioRaiz.Text)
            Dim criterio As String = IIf(txtCriterioDiretorio.Text = String.Empty, "*", txtCriterioDiretorio.Text)
            ' With the box checked, every subfolder under the root is searched; one that can't
            ' be read is skipped.
            Dim diretorios As String() = If(chkOpcao.Checked, TodosOsDiretorios(raiz, criterio), IO.Directory.GetDirectories(raiz, criterio, IO.SearchOption.TopDirectoryOnly))

            For Each diretorio In diretorios
                lbDiretorios.Items.Add(diretorio)
            Next
            lblDiretorios.Text = lbDiretorios.Items.Count.ToString & " Diretórios encontrados."

            ' The files button starts disabled and is enabled only after a listing succeeds.
            btnListarArquivos.Enabled = True
        Catch ex As Exception
            MessageBox.Show("Erro " & ex.Message)
        End Try
    End Sub

    ' Every level under the folder, as AllDirectories, but a subfolder that can't be read is
    ' skipped; the folder itself must be readable.
    Private Function TodosOsDiretorios(pasta As String, criterio As String) As String()
        Dim encontrados As New List(Of String)(IO.Directory.GetDirectories(pasta, criterio))
        For Each subpasta In IO.Directory.GetDirectories(pasta)
            Try
                encontrados.AddRange(TodosOsDiretorios(subpasta, criterio))
            Catch ex As UnauthorizedAccessException
            End Try
        Next
        Return encontrados.ToArray()
    End Function

    Private Sub btnListarArquivos_Click(sender As Object, e As EventArgs) Handles btnListarArquivos.Click
        lbArquivos.Items.Clear()
        lblArquivos.Text = String.Empty

        ' Se selecionou um diretório
        If Not (lbDiretorios.SelectedItem = Nothing) Then
            Try
                Dim criterio As String = IIf(txtCriterioArquivo.Text = String.Empty, "*", txtCriterioArquivo.Text)
                ' Only the selected folder itself is searched, not its subfolders.
                Dim arquivos As String() = IO.Directory.GetFiles(lbDiretorios.SelectedItem, criterio)

                Dim apenasDados = From arq In arquivos
                                  Select IO.Path.GetFileName(arq)


                If apenasDados.Count > 0 Then
                    For Each item In apenasDados
                        lbArquivos.Items.Add(item)
                    Next

                    lblArquivos.Text = lbArquivos.Items.Count.ToString & " Arquivos encontrados."
                Else
                    ' This text goes in as a list item, and the count label stays empty.
                    lbArquivos.Items.Add("Nenhum arquivo encontrado")
                End If

            Catch ex As Exception
                MessageBox.Show("Erro " & ex.Message)
            End Try
        Else
            MessageBox.Show("Selecione o diretório desejado.")
        End If

    End Sub

End Class
