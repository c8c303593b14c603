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
        Me.btnObterInfo = New System.Windows.Forms.Button()
        Me.txtDados = New System.Windows.Forms.TextBox()
        Me.txtInfo1 = New System.Windows.Forms.TextBox()
        Me.txtInfo2 = New System.Windows.Forms.TextBox()
        Me.btnIdioma = New System.Windows.Forms.Button()
        Me.btnEmpresaProduto = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        'btnObterInfo
        Me.btnObterInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnObterInfo.Location = New System.Drawing.Point(13, 204)
        Me.btnObterInfo.Name = "btnObterInfo"
        Me.btnObterInfo.Size = New System.Drawing.Size(690, 34)
        Me.btnObterInfo.TabIndex = 1
        Me.btnObterInfo.Text = "Obter informações dos caminhos da  aplicação "
        Me.btnObterInfo.UseVisualStyleBackColor = True
        'txtDados
        Me.txtDados.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDados.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDados.ForeColor = System.Drawing.Color.Blue
        Me.txtDados.Location = New System.Drawing.Point(13, 34)
        Me.txtDados.Multiline = True
        Me.txtDados.Name = "txtDados"
        Me.txtDados.Size = New System.Drawing.Size(690, 164)
        Me.txtDados.TabIndex = 2
        'txtInfo1
        Me.txtInfo1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo1.Location = New System.Drawing.Point(13, 255)
        Me.txtInfo1.Multiline = True
        Me.txtInfo1.Name = "txtInfo1"
        Me.txtInfo1.Size = New System.Drawing.Size(342, 112)
        Me.txtInfo1.TabIndex = 3
        'txtInfo2
        Me.txtInfo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo2.Location = New System.Drawing.Point(361, 255)
        Me.txtInfo2.Multiline = True
        Me.txtInfo2.Name = "txtInfo2"
        Me.txtInfo2.Size = New System.Drawing.Size(342, 112)
        Me.txtInfo2.TabIndex = 3
        'btnIdioma
        Me.btnIdioma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIdioma.Location = New System.Drawing.Point(13, 374)
        Me.btnIdioma.Name = "btnIdioma"
        Me.btnIdioma.Size = New System.Drawing.Size(342, 33)
        Me.btnIdioma.TabIndex = 4
        Me.btnIdioma.Text = "Informações de Idioma da aplicação"
        Me.btnIdioma.UseVisualStyleBackColor = True
        'btnEmpresaProduto
        Me.btnEmpresaProduto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmpresaProduto.Location = New System.Drawing.Point(361, 373)
        Me.btnEmpresaProduto.Name = "btnEmpresaProduto"
        Me.btnEmpresaProduto.Size = New System.Drawing.Size(342, 33)
        Me.btnEmpresaProduto.TabIndex = 4
        Me.btnEmpresaProduto.Text = "Informações da Empresa e Produto"
        Me.btnEmpresaProduto.UseVisualStyleBackColor = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.ClientSize = New System.Drawing.Size(722, 423)
        Me.Controls.Add(Me.btnEmpresaProduto)
        Me.Controls.Add(Me.btnIdioma)
        Me.Controls.Add(Me.txtInfo2)
        Me.Controls.Add(Me.txtInfo1)
        Me.Controls.Add(Me.txtDados)
        Me.Controls.Add(Me.btnObterInfo)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Usando a classe Application"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnObterInfo As System.Windows.Forms.Button
    Friend WithEvents txtDados As System.Windows.Forms.TextBox
    Friend WithEvents txtInfo1 As System.Windows.Forms.TextBox
    Friend WithEvents txtInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents btnIdioma As System.Windows.Forms.Button
    Friend WithEvents btnEmpresaProduto As System.Windows.Forms.Button

End Class
