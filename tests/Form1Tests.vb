''' <summary>
''' Each test starts the program's own Form1 (My.Forms' instance, as My.Application starts it);
''' showing it runs Form1_Load.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' This is My.Forms' default instance; once it is closed, reading My.Forms.Form1 again gives a
    ''' new form, which is how SettingsComeBackAtNextStart restarts it.
    ''' </summary>
    Private ReadOnly f As Form1 = Mobile_Aozora.My.Forms.Form1
    ''' <summary>
    ''' A fresh random temp folder for each test, deleted in Dispose.
    ''' </summary>
    Private ReadOnly dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Public Sub New()
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the current default instance runs Form1_FormClosed, so each test's control
        ' values are saved to My.Settings.
        Mobile_Aozora.My.Forms.Form1.Close()
        If IO.Directory.Exists(dir) Then IO.Directory.Delete(dir, True)
    End Sub

    ''' <summary>Sets NumericUpDown1 to NumericUpDown9 and CheckBox1, writes the text as Shift_JIS
    ''' and outputs it through Form1; returns the pages written, relative to savefolder.</summary>
    Private Function Output(ByVal text As String, ByVal pageprint As Boolean, ByVal ParamArray values() As Integer) As String()
        For i As Integer = 0 To 8
            ' By position, values are width, height, columns, characters a column, foot, top,
            ' left, right and pages a folder, matching the order Form1_FormClosed saves them.
            CType(f.Controls("NumericUpDown" & (i + 1)), NumericUpDown).Value = values(i)
        Next
        f.CheckBox1.Checked = pageprint
        IO.Directory.CreateDirectory(dir)
        Dim file As String = IO.Path.Combine(dir, "in.txt")
        IO.File.WriteAllText(file, text, System.Text.Encoding.GetEncoding("shift_jis"))
        ' output writes under the shared savefolder, so setting it here stands in for choosing a
        ' folder with Button2.
        savefolder = IO.Path.Combine(dir, "out")
        ' Clearing the earlier run leaves only this call's pages to list.
        If IO.Directory.Exists(savefolder) Then IO.Directory.Delete(savefolder, True)
        f.output(file)
        If Not IO.Directory.Exists(savefolder) Then Return New String() {}
        Dim pages As String() = IO.Directory.GetFiles(savefolder, "*.png", IO.SearchOption.AllDirectories)
        For i As Integer = 0 To pages.Length - 1
            ' Making paths relative with forward slashes and then sorting gives folder and page
            ' order, such as "001_BOOK/PAGE_0001.png" first.
            pages(i) = pages(i).Substring(savefolder.Length + 1).Replace("\", "/")
        Next
        Array.Sort(pages)
        Return pages
    End Function

    ''' <summary>Whether any pixel in the rectangle of the page is dark.</summary>
    Private Function Ink(ByVal page As String, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer) As Boolean
        Using b As New Bitmap(IO.Path.Combine(savefolder, page))
            For i As Integer = x To x + w - 1
                For j As Integer = y To y + h - 1
                    ' Pages are cleared to white with R = 255, so any red value under 128 counts
                    ' as ink.
                    If b.GetPixel(i, j).R < 128 Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Public Sub StartShowsSettings()
        Dim s = Mobile_Aozora.My.Settings
        ' The settings are listed in the same order as NumericUpDown1 to NumericUpDown10.
        Assert.Equal(New Decimal() {s.sc_width, s.sc_height, s.gyosu, s.gyonai, s.m_foot, s.m_top, s.m_left, s.m_right, s.bunkatsu, s.fsize},
                     New Decimal() {f.NumericUpDown1.Value, f.NumericUpDown2.Value, f.NumericUpDown3.Value, f.NumericUpDown4.Value, f.NumericUpDown5.Value,
                                    f.NumericUpDown6.Value, f.NumericUpDown7.Value, f.NumericUpDown8.Value, f.NumericUpDown9.Value, f.NumericUpDown10.Value})
        Assert.Equal(s.pageprint, f.CheckBox1.Checked)
        Assert.Equal(If(s.savefolder = "", Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), s.savefolder), f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub OutputWritesPagesIntoFolders()
        ' 10 characters, 2 columns of 2 a page, 2 pages a folder.
        Assert.Equal({"001_BOOK/PAGE_0001.png", "001_BOOK/PAGE_0002.png", "002_BOOK/PAGE_0003.png"},
                     Output("吾輩は猫である。名前", True, 60, 80, 2, 2, 20, 0, 0, 0, 2))
        Using b As New Bitmap(IO.Path.Combine(savefolder, "002_BOOK/PAGE_0003.png"))
            Assert.Equal(New Size(60, 80), b.Size)
        End Using
        Assert.True(f.Enabled)
        ' Empty text writes no page, so the out folder is never created and Output returns no
        ' names.
        Assert.Empty(Output("", True, 60, 80, 2, 2, 20, 0, 0, 0, 2))
    End Sub

    <Fact>
    Public Sub LayoutBreaksColumnsRightToLeft()
        ' Cells of 30 pixels: 3 columns of 3 characters, a 20 pixel foot for the page number.
        Dim text As String = "吾輩は猫" & vbCrLf & "名" & vbCrLf & vbCrLf & "前"
        For Each pageprint As Boolean In {True, False}
            ' Width 90 and height 110 with a foot of 20 give 30 pixel cells, and 100 pages a
            ' folder keeps both pages in one folder.
            Dim pages As String() = Output(text, pageprint, 90, 110, 3, 3, 20, 0, 0, 0, 100)
            Dim cells As String = ""
            For Each page As String In pages
                For c As Integer = 0 To 2
                    For r As Integer = 0 To 2
                        ' x = 60 - c * 30 is the left edge output uses for column c.
                        cells &= If(Ink(page, 60 - c * 30, r * 30, 30, 30), "1", "0")
                    Next
                    cells &= " "
                Next
            Next
            ' Page 1 holds 吾輩は, then 猫 and 名, each cut off by its break; page 2 starts on the
            ' empty line's break, leaving column 0 blank, then holds 前.
            Assert.Equal("111 100 100 000 100 000 ", cells)
            ' The page number, when printed, is the only ink in the 20 pixel foot below y = 90.
            Assert.Equal(pageprint, Ink(pages(0), 0, 90, 90, 20))
        Next
    End Sub

    <Fact>
    Public Sub SettingsComeBackAtNextStart()
        f.NumericUpDown8.Value = 10
        f.NumericUpDown3.Value = 8
        f.NumericUpDown10.Value = 14
        fcolor = Color.Red
        savefolder = dir
        Dim chosen As String = fname
        ' Closing saves the values through Form1_FormClosed; showing the new instance reloads
        ' them.
        f.Close()
        Dim g As Form1 = Mobile_Aozora.My.Forms.Form1
        g.Show()
        Assert.Equal(New Decimal() {10, 8, 14}, New Decimal() {g.NumericUpDown8.Value, g.NumericUpDown3.Value, g.NumericUpDown10.Value})
        Assert.Equal(dir, g.TextBox1.Text)
        Assert.Equal(Color.Red, fcolor)
        ' Setting NumericUpDown10 after setup rebuilt fnt at size 14, so the reloaded font keeps
        ' that size.
        Assert.Equal(14, fnt.Size)
        Assert.Equal(chosen, fname)
    End Sub

End Class
