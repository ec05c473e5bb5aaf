<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesktopGL2UbisoftAppForm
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
        Me.Ubisoft_ListView = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'Ubisoft_ListView
        '
        Me.Ubisoft_ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Ubisoft_ListView.ForeColor = System.Drawing.Color.White
        Me.Ubisoft_ListView.HideSelection = False
        Me.Ubisoft_ListView.Location = New System.Drawing.Point(0, 0)
        Me.Ubisoft_ListView.MultiSelect = False
        Me.Ubisoft_ListView.Name = "Ubisoft_ListView"
        Me.Ubisoft_ListView.Size = New System.Drawing.Size(334, 361)
        Me.Ubisoft_ListView.TabIndex = 0
        Me.Ubisoft_ListView.UseCompatibleStateImageBehavior = False
        '
        'DesktopGL2UbisoftAppForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.Ubisoft_ListView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesktopGL2UbisoftAppForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Ubisoft Games"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Ubisoft_ListView As ListView
End Class
