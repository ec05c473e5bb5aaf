''' <summary>
''' Runs two timer-driven display tests on this form: one timer steps the form's background through
''' nine solid colours, and the other repaints a picture box with random-coloured pixels on every
''' tick. ColorCount holds the index of the next colour to paint. The Back and Next buttons change
''' that index, set DeadPixelPreviousorNext to "True" and call the colour tick handler directly, so
''' the chosen colour shows at once without advancing. Pause and Start only affect the colour timer.
''' Closing the form by any route stops both timers.
''' </summary>
Public Class DeadPixelsForm
    ''' <summary>
    ''' Index 0 to 8 of the colour the next tick paints; the string initialiser converts to 0, and
    ''' later string comparisons with it are numeric.
    ''' </summary>
    Dim ColorCount As Integer = "0"
    ''' <summary>
    ''' Holds "True" only between a Back or Next click and the tick call that click makes.
    ''' </summary>
    Dim DeadPixelPreviousorNext As String = "False"
    ''' <summary>
    ''' Counts fixer ticks and is checked against 280 below.
    ''' </summary>
    Dim DeadPixelFixTrial As Integer = "0"

    Private Sub DeadPixelsForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DeadPixelsForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dead_Pixel_Fixer_Timer.Stop()
        Dead_Pixel_Test_Timer.Stop()
    End Sub

    Private Sub DeadPixelsForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing runs before FormClosed, so ticks stop as soon as closing begins; FormClosed
        ' then stops both timers again.
        Dead_Pixel_Fixer_Timer.Stop()
        Dead_Pixel_Test_Timer.Stop()
    End Sub

    Private Sub Dead_Pixel_Fixer_Timer_Tick(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Timer.Tick
        Dim Random_Generator As New Random
        Try
            ' A zero width or height makes this constructor throw, and the empty Catch then leaves
            ' the previous image in place.
            Dim Dead_Pixel_Fixer_Bitmap As New Bitmap(Dead_Pixel_Fixer_PictureBox.Width, Dead_Pixel_Fixer_PictureBox.Height)
            For PixelY As Integer = 0 To Dead_Pixel_Fixer_Bitmap.Height - 1
                For PixelX As Integer = 0 To Dead_Pixel_Fixer_Bitmap.Width - 1
                    Dim RandomNumber1 = Random_Generator.Next(256)
                    Dim RandomNumber2 = Random_Generator.Next(256)
                    Dim RandomNumber3 = Random_Generator.Next(256)
                    ' Each pixel gets independent red, green and blue values from 0 to 255 with
                    ' full alpha, so the work grows with the picture box's area.
                    Dead_Pixel_Fixer_Bitmap.SetPixel(PixelX, PixelY, Color.FromArgb(RandomNumber1, RandomNumber2, RandomNumber3))
                Next PixelX
            Next PixelY
            Dead_Pixel_Fixer_PictureBox.Image = Dead_Pixel_Fixer_Bitmap
        Catch ex As Exception
        End Try
        ' 1S is a Short literal that widens to Integer here.
        DeadPixelFixTrial += 1S
        If Form1.Activate_Label.Visible = True Then
            ' The test is for exactly 280, so it fires once, on the 280th tick. If the Form1 label
            ' is hidden at that tick, the counter keeps rising and this branch never runs.
            If DeadPixelFixTrial = 280 Then
                Pricing.TabControl1.SelectedIndex = 2
                Pricing.Show()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub Dead_Pixel_Test_Timer_Tick(sender As Object, e As EventArgs) Handles Dead_Pixel_Test_Timer.Tick
        ' On a timer tick the flag is "False", so the block paints its colour, advances the index
        ' and exits. From a button call, the flag is reset and the index is left alone, so no
        ' later block matches.
        If ColorCount = "0" Then
            Me.BackColor = Color.White
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "1"
                Exit Sub
            Else
                ' For example, after the timer shows Red, ColorCount is 3. Next sets it to 4 and
                ' paints Blue. The following tick paints Blue again, then moves on to 5.
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "1" Then
            Me.BackColor = Color.Black
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "2"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "2" Then
            Me.BackColor = Color.Red
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "3"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "3" Then
            Me.BackColor = Color.GreenYellow
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "4"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "4" Then
            Me.BackColor = Color.Blue
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "5"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "5" Then
            Me.BackColor = Color.Yellow
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "6"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "6" Then
            Me.BackColor = Color.Fuchsia
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "7"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "7" Then
            Me.BackColor = Color.Orange
            If DeadPixelPreviousorNext = "False" Then
                ColorCount = "8"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
        If ColorCount = "8" Then
            Me.BackColor = Color.Aqua
            If DeadPixelPreviousorNext = "False" Then
                ' After Aqua the cycle wraps back to White.
                ColorCount = "0"
                Exit Sub
            Else
                DeadPixelPreviousorNext = "False"
            End If
        End If
    End Sub

    Private Sub Dead_Pixel_Fixer_Back_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Back_Button.Click
        DeadPixelPreviousorNext = "True"
        ' Back wraps 0 round to 8, so from 0 it repaints Aqua; otherwise it steps the index down
        ' by one and repaints.
        If ColorCount = "0" Then
            ColorCount = "8"
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        Else
            ColorCount -= 1
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        End If

    End Sub

    Private Sub Dead_Pixel_Fixer_Pause_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Pause_Button.Click
        ' The state is read from the button text, so the text must stay exactly "Pause" or
        ' "Start". The fixer timer keeps running either way.
        If Dead_Pixel_Fixer_Pause_Button.Text = "Pause" Then
            Dead_Pixel_Test_Timer.Stop()
            Dead_Pixel_Fixer_Pause_Button.Text = "Start"
        ElseIf Dead_Pixel_Fixer_Pause_Button.Text = "Start" Then
            Dead_Pixel_Test_Timer.Start()
            Dead_Pixel_Fixer_Pause_Button.Text = "Pause"
        End If
    End Sub

    Private Sub Dead_Pixel_Fixer_Next_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Next_Button.Click
        DeadPixelPreviousorNext = "True"
        ' Next wraps 8 round to 0, so from 8 it paints White.
        If ColorCount = "8" Then
            ColorCount = "0"
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        Else
            ColorCount += 1
            Dead_Pixel_Test_Timer_Tick(Dead_Pixel_Test_Timer, Nothing)
        End If
    End Sub

    Private Sub Dead_Pixel_Fixer_Close_Button_Click(sender As Object, e As EventArgs) Handles Dead_Pixel_Fixer_Close_Button.Click
        Dead_Pixel_Test_Timer.Stop()
        Dead_Pixel_Fixer_Timer.Stop()
        Me.Close()
    End Sub

    Private Sub DeadPixelsForm_MouseClick(sender As Object, e As MouseEventArgs) Handles Me.MouseClick
        ' Only clicks on the form's own surface reach here, not clicks on its child controls. Each
        ' click flips the panel between shown and hidden.
        If Dead_Pixel_Fixer_Controls_Panel.Visible = False Then
            Dead_Pixel_Fixer_Controls_Panel.Visible = True
        ElseIf Dead_Pixel_Fixer_Controls_Panel.Visible = True Then
            Dead_Pixel_Fixer_Controls_Panel.Visible = False
        End If
    End Sub
End Class
