<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UpdatingForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UpdatingForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Easy_Gamer_Utility_Title_Label = New System.Windows.Forms.Label()
        Me.Close_Label = New System.Windows.Forms.Label()
        Me.Update_Message_Label = New System.Windows.Forms.Label()
        Me.Update_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.EGU_Run_Auto_Update_Label = New System.Windows.Forms.Label()
        Me.Offline_Update_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Update_Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Easy_Gamer_Utility_Title_Label)
        Me.Panel1.Controls.Add(Me.Close_Label)
        Me.Panel1.Location = New System.Drawing.Point(-6, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(521, 40)
        Me.Panel1.TabIndex = 7
        '
        'Easy_Gamer_Utility_Title_Label
        '
        Me.Easy_Gamer_Utility_Title_Label.AutoSize = True
        Me.Easy_Gamer_Utility_Title_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Easy_Gamer_Utility_Title_Label.Location = New System.Drawing.Point(147, 11)
        Me.Easy_Gamer_Utility_Title_Label.Name = "Easy_Gamer_Utility_Title_Label"
        Me.Easy_Gamer_Utility_Title_Label.Size = New System.Drawing.Size(191, 21)
        Me.Easy_Gamer_Utility_Title_Label.TabIndex = 6
        Me.Easy_Gamer_Utility_Title_Label.Text = "Easy Gamer Utility Update"
        '
        'Close_Label
        '
        Me.Close_Label.AutoSize = True
        Me.Close_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Label.ForeColor = System.Drawing.Color.White
        Me.Close_Label.Location = New System.Drawing.Point(476, 9)
        Me.Close_Label.Name = "Close_Label"
        Me.Close_Label.Size = New System.Drawing.Size(24, 24)
        Me.Close_Label.TabIndex = 5
        Me.Close_Label.Text = "X"
        '
        'Update_Message_Label
        '
        Me.Update_Message_Label.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_Message_Label.ForeColor = System.Drawing.Color.White
        Me.Update_Message_Label.Location = New System.Drawing.Point(12, 80)
        Me.Update_Message_Label.Name = "Update_Message_Label"
        Me.Update_Message_Label.Size = New System.Drawing.Size(476, 88)
        Me.Update_Message_Label.TabIndex = 8
        Me.Update_Message_Label.Text = "An update is being installed so EGU will start in a moment."
        Me.Update_Message_Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Update_Timer
        '
        Me.Update_Timer.Interval = 2000
        '
        'EGU_Run_Auto_Update_Label
        '
        Me.EGU_Run_Auto_Update_Label.AutoSize = True
        Me.EGU_Run_Auto_Update_Label.Location = New System.Drawing.Point(422, 195)
        Me.EGU_Run_Auto_Update_Label.Name = "EGU_Run_Auto_Update_Label"
        Me.EGU_Run_Auto_Update_Label.Size = New System.Drawing.Size(39, 13)
        Me.EGU_Run_Auto_Update_Label.TabIndex = 9
        Me.EGU_Run_Auto_Update_Label.Text = "Label1"
        Me.EGU_Run_Auto_Update_Label.Visible = False
        '
        'Offline_Update_Timer
        '
        Me.Offline_Update_Timer.Interval = 8000
        '
        'Update_Cancel_Button
        '
        Me.Update_Cancel_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Update_Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Update_Cancel_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Update_Cancel_Button.Location = New System.Drawing.Point(16, 171)
        Me.Update_Cancel_Button.Name = "Update_Cancel_Button"
        Me.Update_Cancel_Button.Size = New System.Drawing.Size(150, 37)
        Me.Update_Cancel_Button.TabIndex = 10
        Me.Update_Cancel_Button.Text = "Cancel"
        Me.Update_Cancel_Button.UseVisualStyleBackColor = True
        Me.Update_Cancel_Button.Visible = False
        '
        'UpdatingForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 220)
        Me.Controls.Add(Me.Update_Cancel_Button)
        Me.Controls.Add(Me.EGU_Run_Auto_Update_Label)
        Me.Controls.Add(Me.Update_Message_Label)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UpdatingForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updating"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Close_Label As Label
    Friend WithEvents Easy_Gamer_Utility_Title_Label As Label
    Friend WithEvents Update_Message_Label As Label
    Friend WithEvents Update_Timer As Timer
    Friend WithEvents EGU_Run_Auto_Update_Label As Label
    Friend WithEvents Offline_Update_Timer As Timer
    Friend WithEvents Update_Cancel_Button As Button
End Class
