<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesktopGL2SteamForm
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
        Me.Steam_ListView = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'Steam_ListView
        '
        Me.Steam_ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Steam_ListView.ForeColor = System.Drawing.Color.White
        Me.Steam_ListView.HideSelection = False
        Me.Steam_ListView.Location = New System.Drawing.Point(0, 0)
        Me.Steam_ListView.MultiSelect = False
        Me.Steam_ListView.Name = "Steam_ListView"
        Me.Steam_ListView.Size = New System.Drawing.Size(334, 361)
        Me.Steam_ListView.TabIndex = 0
        Me.Steam_ListView.UseCompatibleStateImageBehavior = False
        '
        'DesktopGL2SteamForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.Steam_ListView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesktopGL2SteamForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Steam Games"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Steam_ListView As ListView
End Class
