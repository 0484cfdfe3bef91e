<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lbDiretorios = New System.Windows.Forms.ListBox()
        Me.btnListarDiretorios = New System.Windows.Forms.Button()
        Me.btnListarArquivos = New System.Windows.Forms.Button()
        Me.lbArquivos = New System.Windows.Forms.ListBox()
        Me.txtDiretorioRaiz = New System.Windows.Forms.TextBox()
        Me.txtCriterioArquivo = New System.Windows.Forms.TextBox()
        Me.txtCriterioDiretorio = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkOpcao = New System.Windows.Forms.CheckBox()
        Me.lblArquivos = New System.Windows.Forms.Label()
        Me.lblDiretorios = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lbDiretorios
        '
        Me.lbDiretorios.FormattingEnabled = True
        Me.lbDiretorios.ItemHeight = 17
        Me.lbDiretorios.Location = New System.Drawing.Point(11, 35)
        Me.lbDiretorios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbDiretorios.Name = "lbDiretorios"
        Me.lbDiretorios.Size = New System.Drawing.Size(419, 463)
        Me.lbDiretorios.TabIndex = 0
        '
        'btnListarDiretorios
        '
        Me.btnListarDiretorios.BackColor = System.Drawing.Color.White
        Me.btnListarDiretorios.FlatAppearance.BorderSize = 2
        Me.btnListarDiretorios.Image = CType(resources.GetObject("btnListarDiretorios.Image"), System.Drawing.Image)
        Me.btnListarDiretorios.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnListarDiretorios.Location = New System.Drawing.Point(11, 508)
        Me.btnListarDiretorios.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnListarDiretorios.Name = "btnListarDiretorios"
        Me.btnListarDiretorios.Size = New System.Drawing.Size(178, 90)
        Me.btnListarDiretorios.TabIndex = 1
        Me.btnListarDiretorios.Text = "Listar Diretórios"
        Me.btnListarDiretorios.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnListarDiretorios.UseVisualStyleBackColor = False
        '
        'btnListarArquivos
        '
        Me.btnListarArquivos.BackColor = System.Drawing.Color.White
        Me.btnListarArquivos.Enabled = False
        Me.btnListarArquivos.Image = CType(resources.GetObject("btnListarArquivos.Image"), System.Drawing.Image)
        Me.btnListarArquivos.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnListarArquivos.Location = New System.Drawing.Point(444, 511)
        Me.btnListarArquivos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnListarArquivos.Name = "btnListarArquivos"
        Me.btnListarArquivos.Size = New System.Drawing.Size(178, 90)
        Me.btnListarArquivos.TabIndex = 2
        Me.btnListarArquivos.Text = "Listar Arquivos"
        Me.btnListarArquivos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnListarArquivos.UseVisualStyleBackColor = False
        '
        'lbArquivos
        '
        Me.lbArquivos.FormattingEnabled = True
        Me.lbArquivos.ItemHeight = 17
        Me.lbArquivos.Location = New System.Drawing.Point(443, 35)
        Me.lbArquivos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lbArquivos.Name = "lbArquivos"
        Me.lbArquivos.Size = New System.Drawing.Size(362, 463)
        Me.lbArquivos.TabIndex = 3
        '
        'txtDiretorioRaiz
        '
        Me.txtDiretorioRaiz.Location = New System.Drawing.Point(250, 509)
        Me.txtDiretorioRaiz.Name = "txtDiretorioRaiz"
        Me.txtDiretorioRaiz.Size = New System.Drawing.Size(180, 25)
        Me.txtDiretorioRaiz.TabIndex = 4
        Me.txtDiretorioRaiz.Text = "c:\dados"
        '
        'txtCriterioArquivo
        '
        Me.txtCriterioArquivo.Location = New System.Drawing.Point(632, 574)
        Me.txtCriterioArquivo.Name = "txtCriterioArquivo"
        Me.txtCriterioArquivo.Size = New System.Drawing.Size(170, 25)
        Me.txtCriterioArquivo.TabIndex = 4
        Me.txtCriterioArquivo.Text = "*.txt"
        '
        'txtCriterioDiretorio
        '
        Me.txtCriterioDiretorio.Location = New System.Drawing.Point(250, 574)
        Me.txtCriterioDiretorio.Name = "txtCriterioDiretorio"
        Me.txtCriterioDiretorio.Size = New System.Drawing.Size(180, 25)
        Me.txtCriterioDiretorio.TabIndex = 5
        Me.txtCriterioDiretorio.Text = "p*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(629, 554)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Critério"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(200, 582)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Critério"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(200, 517)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Raiz"
        '
        'chkOpcao
        '
        Me.chkOpcao.AutoSize = True
        Me.chkOpcao.Location = New System.Drawing.Point(250, 544)
        Me.chkOpcao.Name = "chkOpcao"
        Me.chkOpcao.Size = New System.Drawing.Size(180, 21)
        Me.chkOpcao.TabIndex = 7
        Me.chkOpcao.Text = "Incluir Todos os diretórios"
        Me.chkOpcao.UseVisualStyleBackColor = True
        '
        'lblArquivos
        '
        Me.lblArquivos.AutoSize = True
        Me.lblArquivos.Location = New System.Drawing.Point(441, 14)
        Me.lblArquivos.Name = "lblArquivos"
        Me.lblArquivos.Size = New System.Drawing.Size(0, 17)
        Me.lblArquivos.TabIndex = 8
        '
        'lblDiretorios
        '
        Me.lblDiretorios.AutoSize = True
        Me.lblDiretorios.Location = New System.Drawing.Point(12, 14)
        Me.lblDiretorios.Name = "lblDiretorios"
        Me.lblDiretorios.Size = New System.Drawing.Size(0, 17)
        Me.lblDiretorios.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(817, 620)
        Me.Controls.Add(Me.lblDiretorios)
        Me.Controls.Add(Me.lblArquivos)
        Me.Controls.Add(Me.chkOpcao)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtCriterioDiretorio)
        Me.Controls.Add(Me.txtCriterioArquivo)
        Me.Controls.Add(Me.txtDiretorioRaiz)
        Me.Controls.Add(Me.lbArquivos)
        Me.Controls.Add(Me.btnListarArquivos)
        Me.Controls.Add(Me.btnListarDiretorios)
        Me.Controls.Add(Me.lbDiretorios)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acessando Diretórios e Arquivos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbDiretorios As System.Windows.Forms.ListBox
    Friend WithEvents btnListarDiretorios As System.Windows.Forms.Button
    Friend WithEvents btnListarArquivos As System.Windows.Forms.Button
    Friend WithEvents lbArquivos As System.Windows.Forms.ListBox
    Friend WithEvents txtDiretorioRaiz As System.Windows.Forms.TextBox
    Friend WithEvents txtCriterioArquivo As System.Windows.Forms.TextBox
    Friend WithEvents txtCriterioDiretorio As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkOpcao As System.Windows.Forms.CheckBox
    Friend WithEvents lblArquivos As System.Windows.Forms.Label
    Friend WithEvents lblDiretorios As System.Windows.Forms.Label
End Class
