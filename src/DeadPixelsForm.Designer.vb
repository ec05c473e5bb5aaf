<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeadPixelsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeadPixelsForm))
        Me.Dead_Pixel_Fixer_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Dead_Pixel_Fixer_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Dead_Pixel_Test_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.Dead_Pixel_Fixer_Close_Button = New System.Windows.Forms.Button()
        Me.Dead_Pixel_Fixer_Next_Button = New System.Windows.Forms.Button()
        Me.Dead_Pixel_Fixer_Back_Button = New System.Windows.Forms.Button()
        Me.Dead_Pixel_Fixer_Pause_Button = New System.Windows.Forms.Button()
        Me.Dead_Pixel_Fixer_Controls_Panel = New System.Windows.Forms.Panel()
        CType(Me.Dead_Pixel_Fixer_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dead_Pixel_Fixer_Controls_Panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Dead_Pixel_Fixer_PictureBox
        '
        Me.Dead_Pixel_Fixer_PictureBox.Location = New System.Drawing.Point(383, 64)
        Me.Dead_Pixel_Fixer_PictureBox.Name = "Dead_Pixel_Fixer_PictureBox"
        Me.Dead_Pixel_Fixer_PictureBox.Size = New System.Drawing.Size(146, 134)
        Me.Dead_Pixel_Fixer_PictureBox.TabIndex = 0
        Me.Dead_Pixel_Fixer_PictureBox.TabStop = False
        Me.Dead_Pixel_Fixer_PictureBox.Visible = False
        '
        'Dead_Pixel_Test_Timer
        '
        Me.Dead_Pixel_Test_Timer.Interval = 10000
        '
        'Dead_Pixel_Fixer_Close_Button
        '
        Me.Dead_Pixel_Fixer_Close_Button.BackColor = System.Drawing.Color.Transparent
        Me.Dead_Pixel_Fixer_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_Pixel_Fixer_Close_Button.Location = New System.Drawing.Point(259, 6)
        Me.Dead_Pixel_Fixer_Close_Button.Name = "Dead_Pixel_Fixer_Close_Button"
        Me.Dead_Pixel_Fixer_Close_Button.Size = New System.Drawing.Size(75, 23)
        Me.Dead_Pixel_Fixer_Close_Button.TabIndex = 1
        Me.Dead_Pixel_Fixer_Close_Button.Text = "Close"
        Me.Dead_Pixel_Fixer_Close_Button.UseVisualStyleBackColor = False
        '
        'Dead_Pixel_Fixer_Next_Button
        '
        Me.Dead_Pixel_Fixer_Next_Button.BackColor = System.Drawing.Color.Transparent
        Me.Dead_Pixel_Fixer_Next_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_Pixel_Fixer_Next_Button.Location = New System.Drawing.Point(178, 6)
        Me.Dead_Pixel_Fixer_Next_Button.Name = "Dead_Pixel_Fixer_Next_Button"
        Me.Dead_Pixel_Fixer_Next_Button.Size = New System.Drawing.Size(75, 23)
        Me.Dead_Pixel_Fixer_Next_Button.TabIndex = 2
        Me.Dead_Pixel_Fixer_Next_Button.Text = "Next"
        Me.Dead_Pixel_Fixer_Next_Button.UseVisualStyleBackColor = False
        '
        'Dead_Pixel_Fixer_Back_Button
        '
        Me.Dead_Pixel_Fixer_Back_Button.BackColor = System.Drawing.Color.Transparent
        Me.Dead_Pixel_Fixer_Back_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_Pixel_Fixer_Back_Button.Location = New System.Drawing.Point(16, 6)
        Me.Dead_Pixel_Fixer_Back_Button.Name = "Dead_Pixel_Fixer_Back_Button"
        Me.Dead_Pixel_Fixer_Back_Button.Size = New System.Drawing.Size(75, 23)
        Me.Dead_Pixel_Fixer_Back_Button.TabIndex = 3
        Me.Dead_Pixel_Fixer_Back_Button.Text = "Previous"
        Me.Dead_Pixel_Fixer_Back_Button.UseVisualStyleBackColor = False
        '
        'Dead_Pixel_Fixer_Pause_Button
        '
        Me.Dead_Pixel_Fixer_Pause_Button.BackColor = System.Drawing.Color.Transparent
        Me.Dead_Pixel_Fixer_Pause_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dead_Pixel_Fixer_Pause_Button.Location = New System.Drawing.Point(97, 6)
        Me.Dead_Pixel_Fixer_Pause_Button.Name = "Dead_Pixel_Fixer_Pause_Button"
        Me.Dead_Pixel_Fixer_Pause_Button.Size = New System.Drawing.Size(75, 23)
        Me.Dead_Pixel_Fixer_Pause_Button.TabIndex = 4
        Me.Dead_Pixel_Fixer_Pause_Button.Text = "Pause"
        Me.Dead_Pixel_Fixer_Pause_Button.UseVisualStyleBackColor = False
        '
        'Dead_Pixel_Fixer_Controls_Panel
        '
        Me.Dead_Pixel_Fixer_Controls_Panel.BackColor = System.Drawing.Color.Transparent
        Me.Dead_Pixel_Fixer_Controls_Panel.Controls.Add(Me.Dead_Pixel_Fixer_Pause_Button)
        Me.Dead_Pixel_Fixer_Controls_Panel.Controls.Add(Me.Dead_Pixel_Fixer_Close_Button)
        Me.Dead_Pixel_Fixer_Controls_Panel.Controls.Add(Me.Dead_Pixel_Fixer_Back_Button)
        Me.Dead_Pixel_Fixer_Controls_Panel.Controls.Add(Me.Dead_Pixel_Fixer_Next_Button)
        Me.Dead_Pixel_Fixer_Controls_Panel.Location = New System.Drawing.Point(12, 232)
        Me.Dead_Pixel_Fixer_Controls_Panel.Name = "Dead_Pixel_Fixer_Controls_Panel"
        Me.Dead_Pixel_Fixer_Controls_Panel.Size = New System.Drawing.Size(532, 35)
        Me.Dead_Pixel_Fixer_Controls_Panel.TabIndex = 5
        '
        'DeadPixelsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(556, 314)
        Me.Controls.Add(Me.Dead_Pixel_Fixer_Controls_Panel)
        Me.Controls.Add(Me.Dead_Pixel_Fixer_PictureBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DeadPixelsForm"
        Me.Text = "Easy Gamer Utility"
        Me.TopMost = True
        CType(Me.Dead_Pixel_Fixer_PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Dead_Pixel_Fixer_Controls_Panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Dead_Pixel_Fixer_PictureBox As PictureBox
    Friend WithEvents Dead_Pixel_Fixer_Timer As Timer
    Friend WithEvents Dead_Pixel_Test_Timer As Timer
    Friend WithEvents Dead_Pixel_Fixer_Close_Button As Button
    Friend WithEvents Dead_Pixel_Fixer_Next_Button As Button
    Friend WithEvents Dead_Pixel_Fixer_Back_Button As Button
    Friend WithEvents Dead_Pixel_Fixer_Pause_Button As Button
    Friend WithEvents Dead_Pixel_Fixer_Controls_Panel As Panel
End Class
