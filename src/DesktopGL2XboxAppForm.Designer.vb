<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DesktopGL2XboxAppForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DesktopGL2XboxAppForm))
        Me.Xbox_ListView = New System.Windows.Forms.ListView()
        Me.Xbox_ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'Xbox_ListView
        '
        Me.Xbox_ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Xbox_ListView.ForeColor = System.Drawing.Color.White
        Me.Xbox_ListView.HideSelection = False
        Me.Xbox_ListView.Location = New System.Drawing.Point(0, 0)
        Me.Xbox_ListView.MultiSelect = False
        Me.Xbox_ListView.Name = "Xbox_ListView"
        Me.Xbox_ListView.Size = New System.Drawing.Size(334, 361)
        Me.Xbox_ListView.TabIndex = 0
        Me.Xbox_ListView.UseCompatibleStateImageBehavior = False
        '
        'Xbox_ImageList
        '
        Me.Xbox_ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.Xbox_ImageList.ImageSize = New System.Drawing.Size(64, 64)
        Me.Xbox_ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'DesktopGL2XboxAppForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.Xbox_ListView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DesktopGL2XboxAppForm"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Xbox Games"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Xbox_ListView As ListView
    Friend WithEvents Xbox_ImageList As ImageList
End Class
