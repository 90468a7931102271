''' <summary>
''' Lets the user tune six color channels (text red, green and blue, and background red, green and
''' blue) and previews them on a sample text in RichTextBox1. The channels can be changed in several
''' ways: step buttons, typed values in six text boxes, a color dialog, or a random pick. Every
''' handler that changes a channel ends with the same sequence: ChangeColors, then genCSS, then
''' DisplayColors. ChangeColors must run first because it clamps each channel to 0..255 and repaints
''' the sample, and the CSS text and boxes should then show the clamped values.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The sample covers a pangram, both letter cases, digits and common symbols, so a chosen
        ' font and color can be judged on every kind of character.
        Dim MyText As String = "The quick brown fox jumps over the lazy dog"
        MyText += vbCrLf
        MyText += vbCrLf
        MyText += "a b c d e f g h i j k l m n o p q r s t u v w x y z"
        MyText += vbCrLf
        MyText += vbCrLf
        MyText += "A B C D E F G H I J K L M N O P Q R S T U V W X Y Z"
        MyText += vbCrLf
        MyText += vbCrLf
        MyText += "1 2 3 4 5 6 7 8 9 0"
        MyText += vbCrLf
        MyText += vbCrLf
        MyText += "! @ # $ % ^ & * ( ) _ + - = [ ] { }"

        RichTextBox1.Text = MyText
        ' The channels are clamped and shown before the first CSS string is built, so the form
        ' opens consistent.
        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Builds one CSS declaration from the current channels without clamping them, so it depends on
    ''' ChangeColors having run first. For example, text 10,20,30 on 250,250,250 gives "color:
    ''' rgb(10,20,30); background: rgb(250,250,250);".
    ''' </summary>
    Sub genCSS()
        Dim cssClass As String = "color: rgb("

        cssClass += redtext.ToString
        cssClass += ","
        cssClass += greentext.ToString
        cssClass += ","
        cssClass += bluetext.ToString
        cssClass += "); background: rgb("
        cssClass += redbg.ToString
        cssClass += ","
        cssClass += greenbg.ToString
        cssClass += ","
        cssClass += bluebg.ToString
        cssClass += ");"
        TextBox2.Text = cssClass
    End Sub
    ''' <summary>
    ''' Writes the channels into their boxes. These are the same values ChangeColors has just
    ''' written, so the boxes end up matching the clamped channels.
    ''' </summary>
    Sub DisplayColors()
        TextBox11.Text = redtext
        TextBox10.Text = greentext
        TextBox9.Text = bluetext
        TextBox12.Text = redbg
        TextBox13.Text = greenbg
        TextBox14.Text = bluebg
    End Sub

    ''' <summary>
    ''' Forces each channel into 0..255, for example 300 to 255 and -5 to 0, because Color.FromArgb
    ''' throws ArgumentException for any component outside that range. The alpha of 255 keeps both
    ''' colors opaque.
    ''' </summary>
    Public Sub ChangeColors()
        If redtext > 255 Then
            redtext = 255
        ElseIf redtext < 0 Then
            redtext = 0
        End If

        TextBox11.Text = redtext
        If greentext > 255 Then
            greentext = 255
        ElseIf greentext < 0 Then
            greentext = 0
        End If

        TextBox10.Text = greentext
        If bluetext > 255 Then
            bluetext = 255
        ElseIf bluetext < 0 Then
            bluetext = 0
        End If

        TextBox9.Text = bluetext

        If redbg > 255 Then
            redbg = 255
        ElseIf redbg < 0 Then
            redbg = 0
        End If

        TextBox12.Text = redbg
        If greenbg > 255 Then
            greenbg = 255
        ElseIf greenbg < 0 Then
            greenbg = 0
        End If

        TextBox13.Text = greenbg
        If bluebg > 255 Then
            bluebg = 255
        ElseIf bluebg < 0 Then
            bluebg = 0
        End If

        TextBox14.Text = bluebg

        RichTextBox1.ForeColor = Color.FromArgb(255, redtext, greentext, bluetext)
        RichTextBox1.BackColor = Color.FromArgb(255, redbg, greenbg, bluebg)

    End Sub

    ''' <summary>
    ''' Lightens all three text channels by incrementtext. Each channel is capped on its own, so 240
    ''' + 30 gives 255 while a channel at 100 still reaches 130, and the hue drifts toward white.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        redtext += incrementtext
        If redtext > 255 Then
            redtext = 255
        End If


        greentext += incrementtext
        If greentext > 255 Then
            greentext = 255
        End If


        bluetext += incrementtext
        If bluetext > 255 Then
            bluetext = 255
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Darkens the text channels. Each channel floors at 0 independently, so one channel can reach
    ''' 0 while the others keep falling.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        redtext -= incrementtext
        If redtext < 0 Then
            redtext = 0
        End If


        greentext -= incrementtext
        If greentext < 0 Then
            greentext = 0
        End If


        bluetext -= incrementtext
        If bluetext < 0 Then
            bluetext = 0
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Same stepping as the text Lighter button, applied to the background channels with
    ''' incrementbg.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        redbg += incrementbg
        If redbg > 255 Then
            redbg = 255
        End If


        greenbg += incrementbg
        If greenbg > 255 Then
            greenbg = 255
        End If


        bluebg += incrementbg
        If bluebg > 255 Then
            bluebg = 255
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Steps the background channels down by incrementbg, with each channel floored at 0.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        redbg -= incrementbg
        If redbg < 0 Then
            redbg = 0
        End If


        greenbg -= incrementbg
        If greenbg < 0 Then
            greenbg = 0
        End If


        bluebg -= incrementbg
        If bluebg < 0 Then
            bluebg = 0
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Reads the typed text channels. An empty box counts as 0, and a non-numeric entry is replaced
    ''' by the channel's previous value. A numeric value outside the range, such as 400, is accepted
    ''' here and then clamped to 255 by ChangeColors.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The empty case is handled before IsNumeric, which rejects an empty string. Otherwise the
        ' old value would be restored instead of 0.
        If String.IsNullOrEmpty(TextBox11.Text) Then
            redtext = 0
            TextBox11.Text = 0
        End If
        If IsNumeric(TextBox11.Text) Then
            redtext = TextBox11.Text
        Else
            TextBox11.Text = redtext
        End If

        If String.IsNullOrEmpty(TextBox10.Text) Then
            greentext = 0
            TextBox10.Text = 0
        End If
        If IsNumeric(TextBox10.Text) Then
            greentext = TextBox10.Text
        Else
            TextBox10.Text = greentext
        End If

        If String.IsNullOrEmpty(TextBox9.Text) Then
            bluetext = 0
            TextBox9.Text = 0
        End If
        If IsNumeric(TextBox9.Text) Then
            bluetext = TextBox9.Text
        Else
            TextBox9.Text = bluetext
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Same parsing rules as Button5, applied to the three background boxes.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If String.IsNullOrEmpty(TextBox12.Text) Then
            redbg = 0
            TextBox12.Text = 0
        End If
        If IsNumeric(TextBox12.Text) Then
            redbg = TextBox12.Text
        Else
            TextBox12.Text = redbg
        End If

        If String.IsNullOrEmpty(TextBox13.Text) Then
            greenbg = 0
            TextBox13.Text = 0
        End If
        If IsNumeric(TextBox13.Text) Then
            greenbg = TextBox13.Text
        Else
            TextBox13.Text = greenbg
        End If

        If String.IsNullOrEmpty(TextBox14.Text) Then
            bluebg = 0
            TextBox14.Text = 0
        End If
        If IsNumeric(TextBox14.Text) Then
            bluebg = TextBox14.Text
        Else
            TextBox14.Text = bluebg
        End If


        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub

    ''' <summary>
    ''' Restricts the font dialog to sizes 10 through 80 and hides the color and effects options, so
    ''' the font choice cannot change the colors.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FontDialog1.AllowSimulations = False
        FontDialog1.AllowScriptChange = False
        FontDialog1.ShowColor = False
        FontDialog1.ShowEffects = False
        FontDialog1.ShowHelp = False
        FontDialog1.ShowApply = False
        FontDialog1.AllowVectorFonts = True
        FontDialog1.MinSize = 10
        FontDialog1.MaxSize = 80
        FontDialog1.FixedPitchOnly = False

        Try
            ' Any result other than Cancel applies the font. Cancel leaves the font and the
            ' picture boxes unchanged.
            If FontDialog1.ShowDialog() <> DialogResult.Cancel Then
                RichTextBox1.Font = FontDialog1.Font
                PictureBox3.Visible = True
                PictureBox1.Visible = False
                PictureBox2.Visible = False
                PictureBox4.Visible = False
                PictureBox5.Visible = True
            End If
        Catch ex As ArgumentException
            MessageBox.Show("Sorry... " + ex.Message)
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Any failure to start the link target is swallowed, so clicking the link never raises an
        ' error on the form.
        Try
            System.Diagnostics.Process.Start("http://www.example-software.example/")
        Catch
        End Try
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim MyColor As New ColorDialog       ' define it
        MyColor.AllowFullOpen = True
        ' The dialog opens on the current background color.
        MyColor.Color = RichTextBox1.BackColor
        MyColor.AnyColor = True
        MyColor.FullOpen = True

        ' Cancel leaves the channels, boxes, CSS, sample and arrows as they were.
        If MyColor.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        RichTextBox1.BackColor = MyColor.Color
        RichTextBox1.ForeColor = MyColor.Color

        ' Text and background both start from this one color, so the sample text cannot be read until
        ' Lighter or Darker separates them.
        Dim Selected As Color = MyColor.Color
        redtext = Selected.R
        greentext = Selected.G
        bluetext = Selected.B
        redbg = Selected.R
        greenbg = Selected.G
        bluebg = Selected.B
        ChangeColors()
        genCSS()
        DisplayColors()
        PictureBox3.Visible = False
        PictureBox1.Visible = False
        PictureBox5.Visible = False
        PictureBox2.Visible = True
        PictureBox4.Visible = True
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Rnd returns a value in [0,1), so multiplying by 256 and flooring gives a whole number
        ' from 0 through 255.
        redbg = Math.Floor(Rnd() * 256)
        greenbg = Math.Floor(Rnd() * 256)
        bluebg = Math.Floor(Rnd() * 256)
        ' If any background channel is 200 or more, the text goes 70 darker; otherwise it goes 70
        ' lighter. For example, background 220,100,30 gives text 150,30,-40, and ChangeColors
        ' turns the -40 into 0. Background 50,120,199 gives text 120,190,269, and the 269 becomes
        ' 255.
        If redbg >= 200 Or greenbg >= 200 Or bluebg >= 200 Then
            redtext = redbg - 70
            greentext = greenbg - 70
            bluetext = bluebg - 70
        Else
            redtext = redbg + 70
            greentext = greenbg + 70
            bluetext = bluebg + 70
        End If


        PictureBox3.Visible = False
        PictureBox1.Visible = False
        PictureBox5.Visible = False
        PictureBox2.Visible = True
        PictureBox4.Visible = True
        ' Must run before genCSS, because the derived text channels can be as low as -70 or as
        ' high as 325 until they are clamped.
        ChangeColors()
        genCSS()
        DisplayColors()
    End Sub
End Class
