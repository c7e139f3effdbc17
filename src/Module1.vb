''' <summary>
''' Holds the global layout, font and output settings shared across the program, and declares four
''' native routines from an external DLL. valiable_Initialize copies the saved My.Settings values
''' into Form1's numeric controls and into the font and folder globals. It then calls valiable_Read,
''' which pulls the control values back into the globals. Form1's controls must exist before either
''' routine runs, because both read and write them directly.
''' </summary>
Module Module1

    Public gyonai As Integer
    Public gyosu As Integer
    Public m_left As Integer
    Public m_top As Integer
    Public m_foot As Integer
    Public m_right As Integer
    Public moji_ivl As Integer
    Public gyo_ivl As Integer
    Public sc_height As Integer
    Public sc_width As Integer
    Public savefolder As String
    Public firstpos As New ArrayList
    Public pos As Long
    Public drawstring As String
    Public page As Integer
    Public fnt As Font
    Public fsize As Integer
    Public fcolor As Color
    Public fname As String
    Public bunkatsu As Integer
    Public fstyle As FontStyle
    Public foldformat As String
    Public fileformat As String
    Public setup As Boolean = False

    Public Declare Function SA_Initialize Lib "SoftAd.dll" (ByVal hWnd As IntPtr, ByVal hMenu As IntPtr, ByVal fc As Integer, ByVal softId As Integer) As Integer
    Public Declare Sub SA_Cleanup Lib "SoftAd.dll" ()
    Public Declare Sub SA_InitMenuItem Lib "SoftAd.dll" (ByVal mi As IntPtr)
    Public Declare Sub SA_DrawMenuItem Lib "SoftAd.dll" (ByVal di As IntPtr)

    Public Sub valiable_Initialize()

        Form1.NumericUpDown4.Value = My.Settings.gyonai
        Form1.NumericUpDown3.Value = My.Settings.gyosu
        Form1.NumericUpDown7.Value = My.Settings.m_left
        Form1.NumericUpDown8.Value = My.Settings.m_right
        Form1.NumericUpDown6.Value = My.Settings.m_top
        Form1.NumericUpDown5.Value = My.Settings.m_foot
        Form1.NumericUpDown2.Value = My.Settings.sc_height
        Form1.NumericUpDown1.Value = My.Settings.sc_width
        Form1.NumericUpDown9.Value = My.Settings.bunkatsu
        savefolder = My.Settings.savefolder
        ' An empty saved folder falls back to the user's desktop.
        If savefolder = "" Then savefolder = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        fname = My.Settings.fname
        ' On Windows, an "@" prefix selects the vertical-writing variant of a font family.
        If My.Settings.fvertical Then fname = "@" & fname
        fsize = My.Settings.fsize
        fstyle = My.Settings.fstyle
        fcolor = My.Settings.fcolor
        Form1.NumericUpDown10.Value = fsize
        ' The font is built after the prefix is added, so fnt uses the vertical family when that
        ' setting is on.
        fnt = New Font(fname, fsize, fstyle)
        Form1.CheckBox1.Checked = My.Settings.pageprint
        foldformat = My.Settings.foldformat
        fileformat = My.Settings.fileformat
        ' Reading the controls back makes the layout globals match the values just loaded.
        valiable_Read()

    End Sub

    ''' <summary>
    ''' Reads the globals from Form1's controls; the output calls it too before it starts.
    ''' </summary>
    Public Sub valiable_Read()

        ' NumericUpDown.Value is a Decimal, and assigning it to an Integer rounds any fraction.
        gyonai = Form1.NumericUpDown4.Value
        gyosu = Form1.NumericUpDown3.Value
        m_left = Form1.NumericUpDown7.Value
        m_top = Form1.NumericUpDown6.Value
        m_foot = Form1.NumericUpDown5.Value
        m_right = Form1.NumericUpDown8.Value
        ' Both intervals are reset to zero on every read rather than taken from a control.
        moji_ivl = 0
        gyo_ivl = 0
        sc_height = Form1.NumericUpDown2.Value
        sc_width = Form1.NumericUpDown1.Value
        bunkatsu = Form1.NumericUpDown9.Value
        ' This line goes the other way, writing the global into the control.
        Form1.TextBox1.Text = savefolder
        ' Each read restarts pos at 1.
        pos = 1

    End Sub

End Module
