<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrashReporterForm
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Easy_Gamer_Utility_Title_Label = New System.Windows.Forms.Label()
        Me.Error_Message_TextBox = New System.Windows.Forms.TextBox()
        Me.Close_Form_Button = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(23, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Easy_Gamer_Utility_Title_Label)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 40)
        Me.Panel1.TabIndex = 0
        '
        'Easy_Gamer_Utility_Title_Label
        '
        Me.Easy_Gamer_Utility_Title_Label.AutoSize = True
        Me.Easy_Gamer_Utility_Title_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Easy_Gamer_Utility_Title_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(13, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Easy_Gamer_Utility_Title_Label.Location = New System.Drawing.Point(134, 9)
        Me.Easy_Gamer_Utility_Title_Label.Name = "Easy_Gamer_Utility_Title_Label"
        Me.Easy_Gamer_Utility_Title_Label.Size = New System.Drawing.Size(232, 21)
        Me.Easy_Gamer_Utility_Title_Label.TabIndex = 0
        Me.Easy_Gamer_Utility_Title_Label.Text = "Easy Gamer Utility Crash Report"
        '
        'Error_Message_TextBox
        '
        Me.Error_Message_TextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Error_Message_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Error_Message_TextBox.ForeColor = System.Drawing.Color.White
        Me.Error_Message_TextBox.Location = New System.Drawing.Point(16, 52)
        Me.Error_Message_TextBox.Multiline = True
        Me.Error_Message_TextBox.Name = "Error_Message_TextBox"
        Me.Error_Message_TextBox.ReadOnly = True
        Me.Error_Message_TextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Error_Message_TextBox.Size = New System.Drawing.Size(468, 140)
        Me.Error_Message_TextBox.TabIndex = 1
        '
        'Close_Form_Button
        '
        Me.Close_Form_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Close_Form_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Close_Form_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_Form_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Form_Button.ForeColor = System.Drawing.Color.White
        Me.Close_Form_Button.Location = New System.Drawing.Point(334, 204)
        Me.Close_Form_Button.Name = "Close_Form_Button"
        Me.Close_Form_Button.Size = New System.Drawing.Size(150, 37)
        Me.Close_Form_Button.TabIndex = 2
        Me.Close_Form_Button.Text = "Close"
        Me.Close_Form_Button.UseVisualStyleBackColor = False
        '
        'CrashReporterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(500, 254)
        Me.Controls.Add(Me.Close_Form_Button)
        Me.Controls.Add(Me.Error_Message_TextBox)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CrashReporterForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crash Report"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Easy_Gamer_Utility_Title_Label As Label
    Friend WithEvents Error_Message_TextBox As TextBox
    Friend WithEvents Close_Form_Button As Button
End Class
