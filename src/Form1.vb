' Checks on form load whether this PC meets fixed hardware minimums for CPU, RAM, free disk space,
' display and DirectX, and shows a colored verdict for each part and for the whole. Each check
' reads WMI (Win32_Processor, Win32_PhysicalMemory, Win32_DesktopMonitor), DriveInfo or the
' registry. It then stores a status code in the shared results array in the order CPU, RAM, disk,
' display, graphics. The reused resultzahl variable carries each code to its slot, so every branch
' of a check must assign it before the store. The overall verdict is chosen only after all five
' slots are filled.
Imports System.Management
Imports Microsoft.Win32

Public Class Form1

    ''' <summary>
    ''' Runs every check one after another inside Load, so the form appears only after the WMI
    ''' queries and drive scan have returned.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'Abfrage der Hardwarekomponenten:

        lblArch.Text = String.Empty
        lblClock.Text = String.Empty
        lblCPU.Text = String.Empty
        lblRam.Text = String.Empty
        lblRamSize.Text = String.Empty

        ' Holds the code of whichever check is running; it is overwritten by each check and copied
        ' into results right after that check.
        Dim resultzahl As Integer = 0
        ' Upper bound 4 gives five slots, one per component.
        Dim results(4) As Integer


        Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("Select * from Win32_Processor")
        Dim queryCollection As ManagementObjectCollection = searcher.Get()
        Dim mo As ManagementObject
        ' Every processor instance overwrites both labels. The loop stops at the first one
        ' reporting a nonzero clock, so on a multi-socket machine that instance decides.
        For Each mo In queryCollection
            ' MaxClockSpeed is in MHz, so the 1000 threshold below means 1 GHz.
            lblClock.Text = mo("MaxClockSpeed")
            Select Case mo("Architecture")
                Case 0
                    lblArch.Text = "x86"
                Case 1
                    lblArch.Text = "MIPS"
                Case 2
                    lblArch.Text = "Alpha"
                Case 3
                    lblArch.Text = "PowerPC"
                Case 5
                    lblArch.Text = "ARM"
                Case 6
                    lblArch.Text = "Itanium"
                Case 9
                    lblArch.Text = "x64"
            End Select
            If lblClock.Text <> 0 Then
                Exit For
            End If
        Next

        ' The clock test comes first, so e.g. 2400 with code 9 ("x64") gives 2 and 2400 with code
        ' 0 ("x86") gives 1. An ARM CPU at 2000 matches no OK branch and falls to 0.
        If CInt(lblClock.Text) >= 1000 And lblArch.Text = "x64" Then
            lblCPU.Text = "OK"
            resultzahl = 2
            lblCPU.ForeColor = Color.Green
        ElseIf CInt(lblClock.Text) >= 1000 And lblArch.Text = "x86" Then
            lblCPU.Text = "OK - 32-Bit"
            lblCPU.ForeColor = Color.Green
            resultzahl = 1
        ElseIf CInt(lblClock.Text) >= 1000 And lblArch.Text = "Itanium" Then
            lblCPU.Text = "OK - 64-Bit"
            lblCPU.ForeColor = Color.Green
            resultzahl = 3
        ElseIf CInt(lblClock.Text) = 0 Then
            ' Reached only when the clock is 0 and below 1000, which marks the CPU as undetermined
            ' (code 7) instead of incompatible.
            lblCPU.Text = "Kann nicht ermittelt werden"
            lblCPU.ForeColor = Color.Orange
            resultzahl = 7
        Else
            lblCPU.Text = "Nicht kompatibel"
            lblCPU.ForeColor = Color.Red
            resultzahl = 0
        End If

        results(0) = resultzahl


        searcher = New ManagementObjectSearcher("Select * from Win32_PhysicalMemory")
        queryCollection = searcher.Get()

        ' Long is needed because module capacities are in bytes and the sum passes the Integer
        ' range after 2 GiB.
        Dim tot As Long = 0

        For Each mo In queryCollection
            ' Sums all memory modules; e.g. two modules of 4294967296 bytes give 8589934592.
            tot = tot + CLng(mo("Capacity"))
        Next

        ' Dividing by the bytes in one GiB turns the example total into 8; the label text is then
        ' parsed back with CDbl for the test.
        lblRamSize.Text = tot / 1073741824

        ' A total below 2 GiB, such as 1.6, does not pass. RAM has no 32-bit-only code: it is 2 or 0.
        If CDbl(lblRamSize.Text) >= 2 Then
            lblRam.Text = "OK"
            lblRam.ForeColor = Color.Green
            resultzahl = 2
        ElseIf CInt(lblRamSize.Text) >= 1 And CInt(lblRamSize.Text) < 2 Then
            lblRam.Text = "Nicht kompatibel"
            lblRam.ForeColor = Color.Red
            resultzahl = 0
        Else
            lblRam.Text = "Nicht kompatibel"
            lblRam.ForeColor = Color.Red
            resultzahl = 0
        End If

        results(1) = resultzahl

        Dim totspace As Double = 0

        Dim drives = IO.DriveInfo.GetDrives()
        Dim level As Integer = 0

        ' Details view lets each item's second array element show as a column next to the drive
        ' name.
        lstHDDSpace.View = View.Details

        For Each drive In drives
            ' Only fixed drives count; removable, network and optical drives are neither listed
            ' nor summed.
            If drive.DriveType = IO.DriveType.Fixed Then
                Dim gb As Double
                ' Free space is rounded to two decimals before the thresholds, so 19.996 GB
                ' becomes 20 and passes as level 2.
                gb = Math.Round(drive.AvailableFreeSpace / 1073741824, 2)
                ' level keeps the best drive seen: one drive with 20 GB or more gives 2, and the
                ' level < 2 guard stops a later 16 to 20 GB drive from lowering it to 1.
                If gb >= 20 Then
                    level = 2
                ElseIf gb >= 16 And gb <= 20 And level < 2 Then
                    level = 1
                End If

                ' The sum feeds the repartitioning verdicts when no single drive is large enough.
                totspace = totspace + gb

                Dim arrCol(1) As String
                arrCol(0) = drive.Name
                ' The Double is turned into text using the current culture's decimal separator.
                arrCol(1) = gb
                lstHDDSpace.Items.Add(New ListViewItem(arrCol))

            End If
        Next

        ' Example: drives with 12 and 10 GB free leave level at 0 with totspace 22, which gives
        ' code 4; drives with 9 and 8 GB give 17 and code 5.
        If level = 2 Then
            lblHDD.Text = "OK"
            lblHDD.ForeColor = Color.Green
            resultzahl = 2
        ElseIf level = 1 Then
            lblHDD.Text = "OK - 32-Bit"
            lblHDD.ForeColor = Color.Green
            resultzahl = 1
        ElseIf level = 0 And totspace >= 20 Then
            lblHDD.Text = "OK nach Neupartitionierung - 32-Bit und 64-Bit"
            lblHDD.ForeColor = Color.Orange
            resultzahl = 4
        ElseIf level = 0 And totspace >= 16 And totspace < 20 Then
            lblHDD.Text = "OK nach Neupartitionierung - 32-Bit"
            lblHDD.ForeColor = Color.Orange
            resultzahl = 5
        Else
            lblHDD.Text = "Zu wenig freier Platz"
            lblHDD.ForeColor = Color.Red
            resultzahl = 0
        End If

        results(2) = resultzahl

        'Display - need to calculate diagonal screen size
        searcher = New ManagementObjectSearcher("Select * from Win32_DesktopMonitor")
        queryCollection = searcher.Get()

        Dim width As Integer = 0
        Dim height As Integer = 0
        Dim dpix As Integer = 0
        Dim dpiy As Integer = 0
        Dim widthinch As Integer = 0
        Dim heightinch As Integer = 0
        Dim diagonal As Double = 0.0

        ' Each monitor instance overwrites the values. The loop stops at the first one with a
        ' nonzero width and height; otherwise the labels are reset to "-".
        For Each mo In queryCollection
            width = mo("ScreenWidth")
            height = mo("ScreenHeight")
            dpix = mo("PixelsPerXLogicalInch")
            dpiy = mo("PixelsPerYLogicalInch")
            lblResol.Text = width & "x" & height
            If dpix <> 0 And dpiy <> 0 Then
                ' The quotient goes into an Integer, so it is rounded. At 96 DPI, 1920x1080 gives
                ' 20 and 11 inches (11.25 rounded).
                widthinch = width / dpix ' Breite in Zoll
                heightinch = height / dpiy ' Höhe in Zoll
            End If
            ' With the example above, sqrt(400 + 121) = 22.825, rounded to 22.8. When the DPI
            ' values are zero, the inch values stay 0 from their declaration and the diagonal is
            ' 0.
            diagonal = Math.Round(Math.Sqrt(Math.Pow(widthinch, 2) + Math.Pow(heightinch, 2)), 1) 'Mit Pythagoras die Diagonale in Zoll errechnen
            lblDSize.Text = diagonal
            ' A monitor with no reported resolution does not end the loop, so a later instance can
            ' still supply values.
            If width <> 0 And height <> 0 Then
                Exit For
            Else
                lblResol.Text = "-"
                lblDSize.Text = "-"
            End If
        Next

        ' Requires at least 800x600 and a diagonal of 7 inches. A zero width or height, or a
        ' diagonal of 0 for want of DPI values, gives code 7.
        If width >= 800 And height >= 600 And diagonal >= 7 Then
            lblDisplay.Text = "OK"
            lblDisplay.ForeColor = Color.Green
            resultzahl = 2
        ElseIf width >= 800 And height >= 600 And diagonal > 0 And diagonal < 7 Then
            lblDisplay.Text = "Nicht kompatibel"
            lblDisplay.ForeColor = Color.Red
            resultzahl = 0
        ElseIf width = 0 Or height = 0 Or (width >= 800 And height >= 600 And diagonal = 0) Then
            lblDisplay.Text = "Kann nicht ermittelt werden"
            lblDisplay.ForeColor = Color.Orange
            resultzahl = 7
        Else
            lblDisplay.Text = "Nicht kompatibel"
            lblDisplay.ForeColor = Color.Red
            resultzahl = 0
        End If

        results(3) = resultzahl

        'Graphics card

        Dim directx As String = GetDirectXVersion()

        ' Shows the mapped release name, or "N/A" when the registry string is not in the table.
        lbldirectx.Text = directx
        Dim versionstring() As String
        Dim majorversion As Integer

        ' Split returns at least one element even without a dot, so index 0 always exists.
        versionstring = Split(directx, ".")
        ' The major number is the text before the first dot. "9.0c" gives 9 and "11.2" gives 11;
        ' "N/A" for an unlisted version gives 0.
        majorversion = Val(versionstring(0))

        ' Major versions 1 to 8 land in the last branch and mark the graphics as incompatible.
        If majorversion >= 9 Then
            lblGraphics.Text = "OK"
            lblGraphics.ForeColor = Color.Green
            resultzahl = 2
        ElseIf majorversion = 0 Then
            lblGraphics.Text = "Kann nicht ermittelt werden"
            lblGraphics.ForeColor = Color.Orange
            resultzahl = 7
        Else 'If DirectX is older, assume graphics card is older.
            lblGraphics.Text = "Nicht kompatibel"
            lblGraphics.ForeColor = Color.Red
            resultzahl = 0
        End If

        results(4) = resultzahl

        'Compare results
        Dim intResult As Integer = 0

        ' results has one code per component (0 CPU, 1 RAM, 2 disk, 3 display, 4 graphics): 0
        ' incompatible, 1 32-bit only, 2 both, 3 64-bit only, 4 both after repartitioning, 5
        ' 32-bit after repartitioning, 7 undetermined. The branches are tested in the order 0, 7,
        ' 6, 5, 4, 1, 3, 2, so the first code found in that order decides the overall verdict. A
        ' 64-bit-only CPU (3) with a disk for 32-bit only (1, 5) is incompatible, and a 32-bit-only
        ' CPU (1) with a disk that fits both after repartitioning (4) gives 5.
        If results.Contains(0) Or (results.Contains(3) And (results.Contains(1) Or results.Contains(5))) Then
            intResult = 0
        ElseIf results.Contains(7) And results.Contains(0) = False Then
            intResult = 7
        ElseIf results.Contains(6) And (results.Contains(7) And results.Contains(0)) = False Then
            intResult = 6
        ElseIf (results.Contains(5) Or (results.Contains(1) And results.Contains(4))) And (results.Contains(6) And results.Contains(7) And results.Contains(0)) = False Then
            intResult = 5
        ElseIf results.Contains(4) And (results.Contains(5) And results.Contains(6) And results.Contains(7) And results.Contains(0)) = False Then
            intResult = 4
        ElseIf results.Contains(1) And (results.Contains(4) And results.Contains(5) And results.Contains(6) And results.Contains(7) And results.Contains(0)) = False Then
            intResult = 1
        ElseIf results.Contains(3) And (results.Contains(1) And results.Contains(4) And results.Contains(5) And results.Contains(6) And results.Contains(7) And results.Contains(0)) = False Then
            intResult = 3
        ElseIf results.Contains(2) And (results.Contains(3) And results.Contains(1) And results.Contains(4) And results.Contains(5) And results.Contains(6) And results.Contains(7) And results.Contains(0)) = False Then
            intResult = 2
        End If

        ' Turns the overall code into text and color: green for 1, 2 and 3, orange for 4 to 7, red
        ' for 0. If no branch above matched, intResult keeps its initial 0 and shows as
        ' incompatible.
        Select Case intResult
            Case 0
                lblResult.Text = "Nicht kompatibel"
                lblResult.ForeColor = Color.Red
            Case 1
                lblResult.Text = "OK - 32-Bit"
                lblResult.ForeColor = Color.Green
            Case 2
                lblResult.Text = "OK - 32-Bit und 64-Bit"
                lblResult.ForeColor = Color.Green
            Case 3
                lblResult.Text = "OK - 64-Bit"
                lblResult.ForeColor = Color.Green
            Case 4
                lblResult.Text = "OK* - 32-Bit und 64-Bit"
                lblResult.ForeColor = Color.Orange
            Case 5
                lblResult.Text = "OK* - 32-Bit"
                lblResult.ForeColor = Color.Orange
            Case 6
                lblResult.Text = "OK - nur Pro-Version"
                lblResult.ForeColor = Color.Orange
            Case 7
                lblResult.Text = "Kann nicht ermittelt werden"
                lblResult.ForeColor = Color.Orange
        End Select

    End Sub

    ''' <summary>
    ''' Reads the Version value under HKLM\Software\Microsoft\DirectX and maps the exact registry
    ''' string to a release name such as "9.0c" or "11".
    ''' </summary>
    Private Function GetDirectXVersion() As String

        Dim lm_key As RegistryKey

        lm_key = Registry.LocalMachine.OpenSubKey("Software\Microsoft\DirectX")
        ' The value is turned into a string before matching, so the comparison below is an exact
        ' text match with no numeric parsing.
        Dim version As String = lm_key.GetValue("Version").ToString 'Holen des passenden Keys aus der Registry und konvertierung als string.
        lm_key.Close()

        ' For the 9.x releases, both the two-digit and the four-digit spelling of the third field
        ' are listed, so either registry form matches.
        Select Case version
            Case "4.02.0095"
                version = "1.0"
            Case "4.03.00.1096"
                version = "2.0"
            Case "4.04.0068", "4.04.0069"
                version = "3.0"
            Case "4.05.00.0155", "4.05.01.1721", "4.05.01.1998"
                version = "5.0"
            Case "4.06.02.0436"
                version = "6.0"
            Case "4.07.00.0700"
                version = "7.0"
            Case "4.07.00.0716"
                version = "7.0a"
            Case "4.08.00.0400"
                version = "8.0"
            Case "4.08.01.0881", "4.08.01.0810"
                version = "8.1"
            Case "4.09.0000.0900", "4.09.00.0900"
                version = "9.0"
            Case "4.09.0000.0901", "4.09.00.0901"
                version = "9.0a"
            Case "4.09.0000.0902", "4.09.00.0902"
                version = "9.0b"
            Case "4.09.00.0904", "4.09.0000.0904"
                version = "9.0c"
            Case "6.00.6000.16386"
                version = "10"
            Case "6.00.6001.18000", "6.00.6002.18005"
                version = "10.1"
            Case "6.01.7600.16385", "6.00.6002.18107", "6.01.7601.17514"
                version = "11"
            Case "6.02.9200.16384"
                version = "11.1"
            Case "6.03.9600.16384"
                version = "11.2"
            ' Any string not listed, including newer releases, becomes "N/A", which the caller
            ' reads as major version 0 and reports as undetermined.
            Case Else
                version = "N/A"
        End Select


        Return version
    End Function

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the page with the system's default handler for the URL, normally the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.britetro.example/windows10")
        Me.LinkLabel1.LinkVisited = True
    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("http://www.britetro.example/windows10")
        ' The picture opens the same page and also marks the link label as visited, so both
        ' controls show that the page was opened.
        Me.LinkLabel1.LinkVisited = True
    End Sub
End Class
