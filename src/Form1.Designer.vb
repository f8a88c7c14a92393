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
        Me.lstbAplicacoes = New System.Windows.Forms.ListBox()
        Me.btnExibir = New System.Windows.Forms.Button()
        Me.lblmsg = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lstbAplicacoes
        '
        Me.lstbAplicacoes.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lstbAplicacoes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lstbAplicacoes.FormattingEnabled = True
        Me.lstbAplicacoes.Location = New System.Drawing.Point(13, 13)
        Me.lstbAplicacoes.Name = "lstbAplicacoes"
        Me.lstbAplicacoes.Size = New System.Drawing.Size(562, 394)
        Me.lstbAplicacoes.TabIndex = 0
        '
        'btnExibir
        '
        Me.btnExibir.Location = New System.Drawing.Point(13, 414)
        Me.btnExibir.Name = "btnExibir"
        Me.btnExibir.Size = New System.Drawing.Size(225, 32)
        Me.btnExibir.TabIndex = 1
        Me.btnExibir.Text = "Exibir Aplicações Instaladas"
        Me.btnExibir.UseVisualStyleBackColor = True
        '
        'lblmsg
        '
        Me.lblmsg.AutoSize = True
        Me.lblmsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmsg.Location = New System.Drawing.Point(244, 421)
        Me.lblmsg.Name = "lblmsg"
        Me.lblmsg.Size = New System.Drawing.Size(0, 15)
        Me.lblmsg.TabIndex = 2
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(587, 458)
        Me.Controls.Add(Me.lblmsg)
        Me.Controls.Add(Me.btnExibir)
        Me.Controls.Add(Me.lstbAplicacoes)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exibindo as aplicações Instaladas"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstbAplicacoes As System.Windows.Forms.ListBox
    Friend WithEvents btnExibir As System.Windows.Forms.Button
    Friend WithEvents lblmsg As System.Windows.Forms.Label

End Class
