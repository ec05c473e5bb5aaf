<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalyticsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnalyticsForm))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Enable_Analytics_Button = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Close_Label = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 132)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(650, 284)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(135, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(385, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Help Improve Easy Gamer Utility"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(140, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 68)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "By sharing anonymous usage data, you help us improve features, fix issues, and mak" &
    "e Easy Gamer Utility better for everyone."
        '
        'Enable_Analytics_Button
        '
        Me.Enable_Analytics_Button.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Enable_Analytics_Button.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Enable_Analytics_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Enable_Analytics_Button.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enable_Analytics_Button.ForeColor = System.Drawing.Color.White
        Me.Enable_Analytics_Button.Location = New System.Drawing.Point(12, 430)
        Me.Enable_Analytics_Button.Name = "Enable_Analytics_Button"
        Me.Enable_Analytics_Button.Size = New System.Drawing.Size(300, 79)
        Me.Enable_Analytics_Button.TabIndex = 33
        Me.Enable_Analytics_Button.Text = "Enable Analytics"
        Me.Enable_Analytics_Button.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(338, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(300, 79)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "No Thanks"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Close_Label
        '
        Me.Close_Label.AutoSize = True
        Me.Close_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Label.ForeColor = System.Drawing.Color.Black
        Me.Close_Label.Location = New System.Drawing.Point(612, 9)
        Me.Close_Label.Name = "Close_Label"
        Me.Close_Label.Size = New System.Drawing.Size(26, 25)
        Me.Close_Label.TabIndex = 43
        Me.Close_Label.Text = "X"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(42, 33)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 44
        Me.PictureBox2.TabStop = False
        '
        'AnalyticsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(650, 524)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Close_Label)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Enable_Analytics_Button)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "AnalyticsForm"
        Me.Text = "Easy Gamer Utility"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Enable_Analytics_Button As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Close_Label As Label
    Friend WithEvents PictureBox2 As PictureBox
End Class
