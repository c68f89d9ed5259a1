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
        Me.txta = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSonuc = New System.Windows.Forms.TextBox()
        Me.btnTopla = New System.Windows.Forms.Button()
        Me.btnCikar = New System.Windows.Forms.Button()
        Me.btnCarp = New System.Windows.Forms.Button()
        Me.btnBol = New System.Windows.Forms.Button()
        Me.btnTemizle = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txta
        '
        Me.txta.Location = New System.Drawing.Point(71, 12)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(100, 20)
        Me.txta.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1. Sayı"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "2. Sayı"
        '
        'txtb
        '
        Me.txtb.Location = New System.Drawing.Point(71, 38)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(100, 20)
        Me.txtb.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Sonuç"
        '
        'txtSonuc
        '
        Me.txtSonuc.Location = New System.Drawing.Point(71, 86)
        Me.txtSonuc.Name = "txtSonuc"
        Me.txtSonuc.ReadOnly = True
        Me.txtSonuc.Size = New System.Drawing.Size(100, 20)
        Me.txtSonuc.TabIndex = 4
        '
        'btnTopla
        '
        Me.btnTopla.Location = New System.Drawing.Point(177, 9)
        Me.btnTopla.Name = "btnTopla"
        Me.btnTopla.Size = New System.Drawing.Size(26, 23)
        Me.btnTopla.TabIndex = 6
        Me.btnTopla.Text = "+"
        Me.btnTopla.UseVisualStyleBackColor = True
        '
        'btnCikar
        '
        Me.btnCikar.Location = New System.Drawing.Point(177, 38)
        Me.btnCikar.Name = "btnCikar"
        Me.btnCikar.Size = New System.Drawing.Size(26, 23)
        Me.btnCikar.TabIndex = 7
        Me.btnCikar.Text = "-"
        Me.btnCikar.UseVisualStyleBackColor = True
        '
        'btnCarp
        '
        Me.btnCarp.Location = New System.Drawing.Point(177, 67)
        Me.btnCarp.Name = "btnCarp"
        Me.btnCarp.Size = New System.Drawing.Size(26, 23)
        Me.btnCarp.TabIndex = 8
        Me.btnCarp.Text = "x"
        Me.btnCarp.UseVisualStyleBackColor = True
        '
        'btnBol
        '
        Me.btnBol.Location = New System.Drawing.Point(177, 96)
        Me.btnBol.Name = "btnBol"
        Me.btnBol.Size = New System.Drawing.Size(26, 23)
        Me.btnBol.TabIndex = 9
        Me.btnBol.Text = "/"
        Me.btnBol.UseVisualStyleBackColor = True
        '
        'btnTemizle
        '
        Me.btnTemizle.Location = New System.Drawing.Point(71, 116)
        Me.btnTemizle.Name = "btnTemizle"
        Me.btnTemizle.Size = New System.Drawing.Size(75, 23)
        Me.btnTemizle.TabIndex = 10
        Me.btnTemizle.Text = "Temizle"
        Me.btnTemizle.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(209, 151)
        Me.Controls.Add(Me.btnTemizle)
        Me.Controls.Add(Me.btnBol)
        Me.Controls.Add(Me.btnCarp)
        Me.Controls.Add(Me.btnCikar)
        Me.Controls.Add(Me.btnTopla)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSonuc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtb)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txta)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSonuc As System.Windows.Forms.TextBox
    Friend WithEvents btnTopla As System.Windows.Forms.Button
    Friend WithEvents btnCikar As System.Windows.Forms.Button
    Friend WithEvents btnCarp As System.Windows.Forms.Button
    Friend WithEvents btnBol As System.Windows.Forms.Button
    Friend WithEvents btnTemizle As System.Windows.Forms.Button

End Class
