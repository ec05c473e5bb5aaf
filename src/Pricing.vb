' Shows a pricing window that fills in a default feature list on first load and restyles itself
' each time it is activated. Activation sets the colour scheme, collapses the tab strip, copies
' the lifetime, yearly and monthly prices from globalvariables into three labels each, and starts
' a timer whose first tick brings the window forward once. Mouse handlers on the form and on
' PictureBox1 share startPoint so either surface can drag the window. The checkout buttons open
' the checkout page through explorer.exe, and Not_Now_Button closes the window and then clicks a
' button on Form1.
Imports System.Drawing.Drawing2D

Public Class Pricing

    Private Sub Pricing_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load runs once per form instance, and text set in the designer wins over this default.
        ' The trailing vbCrLf leaves an empty last line in the label.
        If Pro_Features_List_Label.Text = "" Then
            Pro_Features_List_Label.Text = "YES - Fix Games" & vbCrLf &
                        "YES - Deep Fix/Analyze more in-depth fixing for your games" & vbCrLf &
                        "YES - Clean Game junk Files" & vbCrLf &
                        "YES - Check game Server Status" & vbCrLf &
                        "YES - Set your games to High Priority" & vbCrLf &
                        "YES - Show more than 3 GL2 Desktop Widgets" & vbCrLf
        End If

    End Sub

    ''' <summary>
    ''' Activated fires every time the window regains focus, so colours and prices are reapplied
    ''' each time and Timer1 restarts each time. A price changed in globalvariables while the window
    ''' is open appears at the next activation.
    ''' </summary>
    Private Sub Pricing_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        'Colours 
        Easy_Gamer_Utility_Title_Label.ForeColor = Color.FromArgb(13, 215, 248)
        Label23.ForeColor = Color.FromArgb(13, 215, 248)
        Panel1.BackColor = Color.FromArgb(13, 215, 248)
        Panel2.BackColor = Color.FromArgb(27, 31, 39)
        Panel4.BackColor = Color.FromArgb(27, 31, 39)
        Panel6.BackColor = Color.FromArgb(13, 215, 248)
        Panel7.BackColor = Color.FromArgb(27, 31, 39)
        Panel9.BackColor = Color.FromArgb(27, 31, 39)
        Panel5.BackColor = Color.FromArgb(13, 215, 248)
        Panel10.BackColor = Color.FromArgb(27, 31, 39)
        Panel12.BackColor = Color.FromArgb(27, 31, 39)
        'Hides tabcontrol
        TabControl1.Appearance = TabAppearance.FlatButtons
        ' A one-pixel item height only takes effect because SizeMode is Fixed, so the tab headers
        ' all but vanish and pages can only be switched from code.
        TabControl1.ItemSize = New Size(0, 1)
        TabControl1.SizeMode = TabSizeMode.Fixed
        ' Indexes 0 to 2 assume the tab control has at least three pages, or an
        ' ArgumentOutOfRangeException is thrown.
        TabControl1.TabPages(0).BackColor = Color.FromArgb(21, 23, 30)
        TabControl1.TabPages(1).BackColor = Color.FromArgb(21, 23, 30)
        TabControl1.TabPages(2).BackColor = Color.FromArgb(21, 23, 30)
        Buy_Now_Button.BackColor = Color.FromArgb(218, 165, 32)
        Buy_Now_Button2.BackColor = Color.FromArgb(218, 165, 32)
        Buy_Now_Button3.BackColor = Color.FromArgb(218, 165, 32)
        Not_Now_Button.BackColor = Color.FromArgb(218, 165, 32)
        BackColor = Color.FromArgb(0, 8, 19)
        Close_Pricing_Form_Label.BackColor = Color.FromArgb(0, 8, 19)
        'populate prices
        Pro_Lifetime_Price_Label.Text = globalvariables.ProLifetimePrice
        Pro_Lifetime_Price_Label2.Text = globalvariables.ProLifetimePrice
        Pro_Lifetime_Price_Label3.Text = globalvariables.ProLifetimePrice
        Pro_Yearly_Price_Label.Text = globalvariables.ProYearlyPrice
        Pro_Yearly_Price_Label2.Text = globalvariables.ProYearlyPrice
        Pro_Yearly_Price_Label3.Text = globalvariables.ProYearlyPrice
        Pro_Monthly_Price_Label.Text = globalvariables.ProMonthlyPrice
        Pro_Monthly_Price_Label2.Text = globalvariables.ProMonthlyPrice
        Pro_Monthly_Price_Label3.Text = globalvariables.ProMonthlyPrice

        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Holds the cursor position, in the pressed control's own coordinates, at the moment the left
    ''' button went down. Both drag handler pairs read and write it.
    ''' </summary>
    Private startPoint As Point

    Private Sub Pricing_MouseDown(sender As Object, e As MouseEventArgs) Handles MyBase.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub Pricing_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Moving the form by the cursor's offset from startPoint keeps the grabbed point under
            ' the cursor. For example, a press at (10,5) followed by a move to (14,7) shifts the
            ' form by (4,2). After the move, the next e.Location is measured from the new position
            ' and lands back near startPoint.
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub PictureBox1_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseDown
        startPoint = e.Location
    End Sub

    Private Sub PictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox1.MouseMove
        If e.Button = MouseButtons.Left Then
            ' The picture box's coordinates are offset from the form's by a constant, so the
            ' difference from startPoint is the same screen delta as in the form's handler.
            Me.Location = New Point(Me.Left + e.X - startPoint.X, Me.Top + e.Y - startPoint.Y)
        End If
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        ' The 2-pixel pen is centred on lines drawn at x = 0 and x = Width - 1, so part of each
        ' stroke falls outside the panel and is clipped.
        Dim pen As New Pen(borderColor, borderWidth)
        ' Only the left and right edges are drawn, so stacked panels read as one bordered column.
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        ' The pen wraps a GDI handle, so it is released at the end of every paint. It stays
        ' undisposed only if a DrawLine call throws.
        pen.Dispose()
    End Sub
    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        ' Panel4, Panel9 and Panel12 also draw a bottom edge, which closes the bordered column
        ' below them.
        e.Graphics.DrawLine(pen, 0, p.Height - 1, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub

    Private Sub Panel7_Paint(sender As Object, e As PaintEventArgs) Handles Panel7.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub
    Private Sub Panel8_Paint(sender As Object, e As PaintEventArgs) Handles Panel8.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub

    Private Sub Panel9_Paint(sender As Object, e As PaintEventArgs) Handles Panel9.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        e.Graphics.DrawLine(pen, 0, p.Height - 1, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub
    Private Sub Panel10_Paint(sender As Object, e As PaintEventArgs) Handles Panel10.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub

    Private Sub Panel11_Paint(sender As Object, e As PaintEventArgs) Handles Panel11.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub
    Private Sub Panel12_Paint(sender As Object, e As PaintEventArgs) Handles Panel12.Paint
        Dim p As Panel = CType(sender, Panel)
        Dim borderColor As Color = Color.FromArgb(13, 215, 248)
        Dim borderWidth As Integer = 2
        Dim pen As New Pen(borderColor, borderWidth)
        e.Graphics.DrawLine(pen, 0, 0, 0, p.Height - 1)
        e.Graphics.DrawLine(pen, p.Width - 1, 0, p.Width - 1, p.Height - 1)
        e.Graphics.DrawLine(pen, 0, p.Height - 1, p.Width - 1, p.Height - 1)
        pen.Dispose()
    End Sub

    Private Sub Close_Pricing_Form_Label_Click(sender As Object, e As EventArgs) Handles Close_Pricing_Form_Label.Click
        Close()
    End Sub

    Private Sub Buy_Now_Button_Click(sender As Object, e As EventArgs) Handles Buy_Now_Button.Click
        ' Handing the address to explorer.exe opens it in the default browser. Buy_Now_Button2 and
        ' Buy_Now_Button3 open the same address.
        System.Diagnostics.Process.Start("explorer.exe", "https://shop.example/software/easy-gamer-utility-pro-checkout/")
    End Sub

    Private Sub Buy_Now_Button2_Click(sender As Object, e As EventArgs) Handles Buy_Now_Button2.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://shop.example/software/easy-gamer-utility-pro-checkout/")
    End Sub

    Private Sub Buy_Now_Button3_Click(sender As Object, e As EventArgs) Handles Buy_Now_Button3.Click
        System.Diagnostics.Process.Start("explorer.exe", "https://shop.example/software/easy-gamer-utility-pro-checkout/")
    End Sub

    Private Sub Not_Now_Button_Click(sender As Object, e As EventArgs) Handles Not_Now_Button.Click
        ' The rest of the handler still runs after Close. PerformClick then raises the Click
        ' handler of that button on Form1's default instance, as if the user had pressed it.
        Close()
        Form1.Dead_PixelTab_Run_Fixer_Button.PerformClick()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Unlike the three buy buttons, this address carries a source query parameter.
        Process.Start("explorer.exe", "https://shop.example/software/easy-gamer-utility-pro-checkout/?source=pricingwindow")

    End Sub

    ''' <summary>
    ''' Timer1 works as a one-shot: the first tick raises the window above others and then stops the
    ''' timer. The delay is whatever interval Timer1 was given, and each activation arms it again.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Me.BringToFront()
        Timer1.Stop()
    End Sub

End Class
