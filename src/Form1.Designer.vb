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
        Me.tbPrincipal = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.gbSincronismo = New System.Windows.Forms.GroupBox
        Me.rbSincInterno = New System.Windows.Forms.RadioButton
        Me.rbSincLinha1 = New System.Windows.Forms.RadioButton
        Me.rbLinha2 = New System.Windows.Forms.RadioButton
        Me.rbLinha4 = New System.Windows.Forms.RadioButton
        Me.rbLinha3 = New System.Windows.Forms.RadioButton
        Me.ckHabilitaCRC4 = New System.Windows.Forms.CheckBox
        Me.tbPrincipal.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbSincronismo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbPrincipal
        '
        Me.tbPrincipal.Controls.Add(Me.TabPage1)
        Me.tbPrincipal.Controls.Add(Me.TabPage2)
        Me.tbPrincipal.Location = New System.Drawing.Point(3, 3)
        Me.tbPrincipal.Name = "tbPrincipal"
        Me.tbPrincipal.SelectedIndex = 0
        Me.tbPrincipal.Size = New System.Drawing.Size(777, 484)
        Me.tbPrincipal.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(769, 458)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Inicialização"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gbSincronismo)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(769, 458)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Configurações"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gbSincronismo
        '
        Me.gbSincronismo.Controls.Add(Me.ckHabilitaCRC4)
        Me.gbSincronismo.Controls.Add(Me.rbLinha3)
        Me.gbSincronismo.Controls.Add(Me.rbLinha4)
        Me.gbSincronismo.Controls.Add(Me.rbLinha2)
        Me.gbSincronismo.Controls.Add(Me.rbSincLinha1)
        Me.gbSincronismo.Controls.Add(Me.rbSincInterno)
        Me.gbSincronismo.Location = New System.Drawing.Point(6, 6)
        Me.gbSincronismo.Name = "gbSincronismo"
        Me.gbSincronismo.Size = New System.Drawing.Size(296, 175)
        Me.gbSincronismo.TabIndex = 0
        Me.gbSincronismo.TabStop = False
        Me.gbSincronismo.Text = "Sincronismo"
        '
        'rbSincInterno
        '
        Me.rbSincInterno.AutoSize = True
        Me.rbSincInterno.Location = New System.Drawing.Point(6, 20)
        Me.rbSincInterno.Name = "rbSincInterno"
        Me.rbSincInterno.Size = New System.Drawing.Size(67, 17)
        Me.rbSincInterno.TabIndex = 0
        Me.rbSincInterno.TabStop = True
        Me.rbSincInterno.Text = "Interno"
        Me.rbSincInterno.UseVisualStyleBackColor = True
        '
        'rbSincLinha1
        '
        Me.rbSincLinha1.AutoSize = True
        Me.rbSincLinha1.Location = New System.Drawing.Point(6, 45)
        Me.rbSincLinha1.Name = "rbSincLinha1"
        Me.rbSincLinha1.Size = New System.Drawing.Size(66, 17)
        Me.rbSincLinha1.TabIndex = 1
        Me.rbSincLinha1.TabStop = True
        Me.rbSincLinha1.Text = "Linha 1"
        Me.rbSincLinha1.UseVisualStyleBackColor = True
        '
        'rbLinha2
        '
        Me.rbLinha2.AutoSize = True
        Me.rbLinha2.Location = New System.Drawing.Point(6, 70)
        Me.rbLinha2.Name = "rbLinha2"
        Me.rbLinha2.Size = New System.Drawing.Size(66, 17)
        Me.rbLinha2.TabIndex = 2
        Me.rbLinha2.TabStop = True
        Me.rbLinha2.Text = "Linha 2"
        Me.rbLinha2.UseVisualStyleBackColor = True
        '
        'rbLinha4
        '
        Me.rbLinha4.AutoSize = True
        Me.rbLinha4.Enabled = False
        Me.rbLinha4.Location = New System.Drawing.Point(94, 70)
        Me.rbLinha4.Name = "rbLinha4"
        Me.rbLinha4.Size = New System.Drawing.Size(66, 17)
        Me.rbLinha4.TabIndex = 3
        Me.rbLinha4.TabStop = True
        Me.rbLinha4.Text = "Linha 4"
        Me.rbLinha4.UseVisualStyleBackColor = True
        '
        'rbLinha3
        '
        Me.rbLinha3.AutoSize = True
        Me.rbLinha3.Enabled = False
        Me.rbLinha3.Location = New System.Drawing.Point(94, 45)
        Me.rbLinha3.Name = "rbLinha3"
        Me.rbLinha3.Size = New System.Drawing.Size(66, 17)
        Me.rbLinha3.TabIndex = 4
        Me.rbLinha3.TabStop = True
        Me.rbLinha3.Text = "Linha 3"
        Me.rbLinha3.UseVisualStyleBackColor = True
        '
        'ckHabilitaCRC4
        '
        Me.ckHabilitaCRC4.AutoSize = True
        Me.ckHabilitaCRC4.Location = New System.Drawing.Point(6, 103)
        Me.ckHabilitaCRC4.Name = "ckHabilitaCRC4"
        Me.ckHabilitaCRC4.Size = New System.Drawing.Size(105, 17)
        Me.ckHabilitaCRC4.TabIndex = 5
        Me.ckHabilitaCRC4.Text = "Habilita CRC4"
        Me.ckHabilitaCRC4.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 490)
        Me.Controls.Add(Me.tbPrincipal)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Programa de teste para placas E1 -- Zaltanex"
        Me.tbPrincipal.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.gbSincronismo.ResumeLayout(False)
        Me.gbSincronismo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbPrincipal As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents gbSincronismo As System.Windows.Forms.GroupBox
    Friend WithEvents rbSincInterno As System.Windows.Forms.RadioButton
    Friend WithEvents rbSincLinha1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbLinha2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbLinha3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbLinha4 As System.Windows.Forms.RadioButton
    Friend WithEvents ckHabilitaCRC4 As System.Windows.Forms.CheckBox

End Class
