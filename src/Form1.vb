''' <summary>
''' Converts a Shift_JIS text file into PNG page images, writing characters top to bottom in columns
''' that run from right to left. Form1_Load initializes the shared layout and font variables and
''' sets setup, which NumericUpDown10_ValueChanged waits for before rebuilding fnt. Button1 and
''' Button2 change the shared font and savefolder. output reads the layout, draws page after page,
''' and shows progress in Form2. Form1_FormClosed copies the controls and shared variables back into
''' My.Settings.
''' </summary>
Public Class Form1

    Private Const WM_DRAWITEM As Integer = &H2B
    Private Const WM_MEASUREITEM As Integer = &H2C

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        valiable_Initialize()
        ' Until setup is True, NumericUpDown10_ValueChanged leaves fsize and fnt alone, so changes
        ' made to the control during initialization don't rebuild the font.
        setup = True
        SA_Initialize(Me.Handle, Me.Menu.Handle, 0, 0)

    End Sub

    ''' <summary>
    ''' Writes every setting back into My.Settings; My.Application saves them on exit.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        SA_Cleanup()
        My.Settings.gyonai = NumericUpDown4.Value
        My.Settings.gyosu = NumericUpDown3.Value
        My.Settings.m_left = NumericUpDown7.Value
        My.Settings.m_right = NumericUpDown8.Value
        My.Settings.m_top = NumericUpDown6.Value
        My.Settings.m_foot = NumericUpDown5.Value
        My.Settings.sc_height = NumericUpDown2.Value
        My.Settings.sc_width = NumericUpDown1.Value
        My.Settings.bunkatsu = NumericUpDown9.Value
        My.Settings.pageprint = CheckBox1.Checked
        My.Settings.savefolder = savefolder
        ' The "@" prefix that selects the vertical face is saved as the separate fvertical flag,
        ' and the name is stored without it.
        My.Settings.fvertical = fname.StartsWith("@")
        My.Settings.fname = fname.TrimStart("@"c)
        My.Settings.fsize = fsize
        My.Settings.fstyle = fstyle
        My.Settings.fcolor = fcolor
        My.Settings.foldformat = foldformat
        My.Settings.fileformat = fileformat

    End Sub

    ''' <summary>
    ''' Hands the menu's owner-draw messages to the ad service.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg
            Case WM_MEASUREITEM
                SA_InitMenuItem(m.LParam)
            Case WM_DRAWITEM
                SA_DrawMenuItem(m.LParam)
        End Select
        ' The base WndProc still runs for every message, including the two owner-draw ones.
        MyBase.WndProc(m)

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then output(OpenFileDialog1.FileName)

    End Sub

    ''' <summary>
    ''' Lays the Shift_JIS text file out in columns from right to left and saves each page as a
    ''' PNG under savefolder, with Form2 showing the progress.
    ''' </summary>
    Friend Sub output(ByVal filename As String)

        Dim text As String = IO.File.ReadAllText(filename, System.Text.Encoding.GetEncoding("shift_jis"))
        ' CRLF is replaced before lone CR so that one break doesn't become two; after this, the
        ' column logic only has to test for vbLf.
        text = text.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
        ' An empty file writes no page and never shows Form2.
        If text.Length = 0 Then Exit Sub
        valiable_Read()
        ' Integer division drops leftover pixels: with a height of 110, margins of 0 and 20 and
        ' gyonai 3, each character cell is 90 \ 3 = 30 pixels.
        moji_ivl = (sc_height - m_top - m_foot) \ gyonai
        gyo_ivl = (sc_width - m_left - m_right) \ gyosu
        Dim fmt As New StringFormat
        If fnt.Name.StartsWith("@") Then fmt.FormatFlags = StringFormatFlags.DirectionVertical
        Dim center As New StringFormat With {.Alignment = StringAlignment.Center}
        Dim brush As New SolidBrush(fcolor)
        page = 0
        Form2.Show()
        Form2.ProgressBar1.Maximum = text.Length
        ' pos is a 1-based index for Mid, and each pass of this loop writes one page.
        Do While pos <= text.Length
            page += 1
            Using bmp As New Bitmap(sc_width, sc_height), g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                For c As Integer = 0 To gyosu - 1
                    ' r runs one step past the last cell so that a line of exactly gyonai
                    ' characters also consumes its line break. With gyonai 3, "吾輩は猫" puts 吾輩は in
                    ' one column and stops at r = 3 on 猫, which goes on in the next column.
                    For r As Integer = 0 To gyonai
                        If pos > text.Length Then Exit For
                        drawstring = Mid(text, pos, 1)
                        ' A line break ends the column; a line longer than gyonai goes on in the next.
                        If drawstring = vbLf Then
                            pos += 1
                            Exit For
                        End If
                        If r = gyonai Then Exit For
                        ' Column c's left edge is c + 1 cell widths in from the right margin: with
                        ' width 90 and cells of 30, column 0 is at x = 60, column 1 at x = 30 and
                        ' column 2 at x = 0.
                        g.DrawString(drawstring, fnt, brush, sc_width - m_right - (c + 1) * gyo_ivl, m_top + r * moji_ivl, fmt)
                        pos += 1
                    Next
                Next
                ' The page number is centred horizontally and placed at the top of the foot
                ' margin, in the form's own font.
                If CheckBox1.Checked Then g.DrawString(page.ToString, Me.Font, brush, sc_width \ 2, sc_height - m_foot, center)
                ' Each folder holds bunkatsu pages: with bunkatsu 2, pages 1 and 2 go in folder 1
                ' and page 3 goes in folder 2.
                Dim folder As String = IO.Path.Combine(savefolder, Format((page - 1) \ bunkatsu + 1, foldformat))
                IO.Directory.CreateDirectory(folder)
                bmp.Save(IO.Path.Combine(folder, Format(page, fileformat) & ".png"), Imaging.ImageFormat.Png)
            End Using
            ' pos - 1 is the count of characters consumed so far, which reaches the bar's Maximum,
            ' text.Length, at the end.
            Form2.ProgressBar1.Value = pos - 1
            ' The loop runs on the UI thread, so DoEvents lets Form2 repaint between pages.
            Application.DoEvents()
        Loop
        Form2.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        FontDialog1.Font = fnt
        FontDialog1.Color = fcolor
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Keep the vertical face ("@") that fname already has.
        fname = If(fname.StartsWith("@"), "@", "") & FontDialog1.Font.Name.TrimStart("@"c)
        fsize = FontDialog1.Font.Size
        fstyle = FontDialog1.Font.Style
        fcolor = FontDialog1.Color
        fnt = New Font(fname, fsize, fstyle)
        ' Setting this control raises NumericUpDown10_ValueChanged, which rebuilds fnt once more
        ' with the same values.
        NumericUpDown10.Value = fsize

    End Sub

    Private Sub NumericUpDown10_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown10.ValueChanged

        If Not setup Then Exit Sub
        fsize = NumericUpDown10.Value
        fnt = New Font(fname, fsize, fstyle)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        FolderBrowserDialog1.SelectedPath = savefolder
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        savefolder = FolderBrowserDialog1.SelectedPath
        TextBox1.Text = savefolder

    End Sub

End Class
