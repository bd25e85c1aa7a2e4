Imports Microsoft.Win32

' Form1 reads WMI from the file named by WMI_DATA and DirectX from a registry folder that
' these tests write themselves; both are process-wide, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    ''' <summary>
    ''' One gibibyte, 2^30 bytes, declared as Long so products such as 4 * GiB or ramModuleGB * GiB
    ''' are computed in Long and don't overflow Integer.
    ''' </summary>
    Private Const GiB As Long = 1073741824

    Shared Sub New()
        ' The shared constructor runs before any test touches the class, so every registry write
        ' lands in a per-process folder under the temp path and never in another run's data.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), "belroMex-registry-" & Process.GetCurrentProcess().Id))
        ' GetTempFileName creates an empty file once, and every ShowForm call overwrites it, so
        ' each form sees only the data its own test wrote.
        Environment.SetEnvironmentVariable("WMI_DATA", IO.Path.GetTempFileName())
    End Sub

    ''' <summary>Writes one PC's WMI data and DirectX version, then opens Form1 as the program does.</summary>
    Private Shared Function ShowForm(Optional clock As Integer = 2400, Optional architecture As Integer = 9, Optional ramModule As Long = 4 * GiB,
                                     Optional width As Integer = 1366, Optional height As Integer = 768, Optional directx As String = "4.09.00.0904") As belroMex.Form1
        ' Two Win32_PhysicalMemory sections become two separate instances, so Form1 sums two
        ' modules of ramModule bytes each; for example, the default 4 GiB per module is expected
        ' to show "8".
        IO.File.WriteAllText(Environment.GetEnvironmentVariable("WMI_DATA"),
            "[Win32_Processor]" & vbLf & "MaxClockSpeed=" & clock & vbLf & "Architecture=" & architecture & vbLf &
            "[Win32_PhysicalMemory]" & vbLf & "Capacity=" & ramModule & vbLf &
            "[Win32_PhysicalMemory]" & vbLf & "Capacity=" & ramModule & vbLf &
            "[Win32_DesktopMonitor]" & vbLf & "ScreenWidth=" & width & vbLf & "ScreenHeight=" & height & vbLf &
            "PixelsPerXLogicalInch=96" & vbLf & "PixelsPerYLogicalInch=96" & vbLf)
        ' CreateSubKey opens the key if it already exists, and SetValue replaces Version, so each
        ' test's DirectX value overwrites the previous test's.
        Registry.LocalMachine.CreateSubKey("Software\Microsoft\DirectX").SetValue("Version", directx)
        Dim form As New belroMex.Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartOpensForm1AsMainWindow()
        ' This call writes valid WMI and registry data before app.Run builds its own Form1; the
        ' form it returns is closed at once.
        ShowForm().Close()
        Dim app = belroMex.My.MyProject.Application
        Dim shown As Form = Nothing
        ' Idle fires only once the message loop is running and the main form is open, so closing
        ' that form here ends app.Run and lets the test continue.
        Dim onIdle As EventHandler = Sub()
                                         shown = app.OpenForms(0)
                                         shown.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        app.Run(New String() {})
        ' The handler is removed so Idle events in later tests don't try to close forms that
        ' aren't there.
        RemoveHandler Application.Idle, onIdle

        Dim main = Assert.IsType(Of belroMex.Form1)(shown)
        Assert.Equal("BRITETRO: Windows 10 Kompatibilitäts-Check (Desktop-Version)", main.Text)
        Assert.NotNull(main.Icon)
        Assert.NotNull(main.PictureBox1.BackgroundImage)
    End Sub

    <Fact>
    Public Sub CpuShowsClockArchitectureAndVerdict()
        Using form = ShowForm()
            Assert.Equal("2400", form.lblClock.Text)
            Assert.Equal("x64", form.lblArch.Text)
            Assert.Equal("OK", form.lblCPU.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RamSumsTheModulesInGB()
        Using form = ShowForm()
            Assert.Equal("8", form.lblRamSize.Text)
            Assert.Equal("OK", form.lblRam.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DiskListsEachFixedDriveWithItsFreeSpace()
        ' This reads the drive list before the form opens and keeps GetDrives order, which the
        ' form's list is expected to match item for item.
        Dim fixedDrives = IO.DriveInfo.GetDrives().Where(Function(d) d.DriveType = IO.DriveType.Fixed).ToList()
        Using form = ShowForm()
            Assert.Equal(fixedDrives.Select(Function(d) d.Name), form.lstHDDSpace.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
            Dim freeGB = CDbl(form.lstHDDSpace.Items(0).SubItems(1).Text)
            ' A ±0.1 GB tolerance allows for free space changing between the two reads and for
            ' rounding in the displayed text.
            Assert.InRange(freeGB, fixedDrives(0).AvailableFreeSpace / GiB - 0.1, fixedDrives(0).AvailableFreeSpace / GiB + 0.1)
            ' The verdict is asserted only when the test machine really has at least 20 GB free,
            ' because the disk here is not under the test's control.
            If freeGB >= 20 Then Assert.Equal("OK", form.lblHDD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayShowsResolutionAndDiagonal()
        Using form = ShowForm()
            Assert.Equal("1366x768", form.lblResol.Text)
            Assert.Equal(CStr(16.1), form.lblDSize.Text)
            Assert.Equal("OK", form.lblDisplay.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("4.09.00.0904", "9.0c", "OK")>
    <InlineData("4.10.00.0000", "N/A", "Kann nicht ermittelt werden")>
    Public Sub GraphicsNamesTheDirectXRelease(registryVersion As String, release As String, verdict As String)
        ' A registry version the form doesn't know is expected to give "N/A" and an undetermined
        ' graphics verdict.
        Using form = ShowForm(directx:=registryVersion)
            Assert.Equal(release, form.lbldirectx.Text)
            Assert.Equal(verdict, form.lblGraphics.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OverallIsOkFor32And64BitWhenEveryPartPasses()
        Using form = ShowForm()
            Assert.Equal("OK - 32-Bit und 64-Bit", form.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ZeroClockAndZeroMonitorCannotBeDetermined()
        Using form = ShowForm(clock:=0, width:=0, height:=0)
            Assert.Equal("Kann nicht ermittelt werden", form.lblCPU.Text)
            Assert.Equal("-", form.lblResol.Text)
            Assert.Equal("Kann nicht ermittelt werden", form.lblDisplay.Text)
            Assert.Equal("Kann nicht ermittelt werden", form.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TooLittleRamOrTooOldDirectXIsNotCompatible()
        ' GiB \ 2 is integer division, giving 536870912 bytes per module, or 1 GiB across both
        ' modules.
        Using form = ShowForm(ramModule:=GiB \ 2, directx:="4.08.01.0881")
            Assert.Equal("Nicht kompatibel", form.lblRam.Text)
            Assert.Equal("8.1", form.lbldirectx.Text)
            Assert.Equal("Nicht kompatibel", form.lblGraphics.Text)
            Assert.Equal("Nicht kompatibel", form.lblResult.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(0, 2400, 4, "OK - 32-Bit")>
    <InlineData(6, 2400, 4, "OK - 64-Bit")>
    <InlineData(5, 2400, 4, "Nicht kompatibel")>
    <InlineData(9, 0, 0, "Nicht kompatibel")>
    Public Sub OverallTakesTheFirstCodeInItsOrder(architecture As Integer, clock As Integer, ramModuleGB As Integer, expected As String)
        ' The last case has clock 0 and RAM 0 and expects "Nicht kompatibel". With clock 0 alone,
        ' the earlier test expects "Kann nicht ermittelt werden", so the incompatible code wins
        ' over the undetermined one.
        Using form = ShowForm(clock:=clock, architecture:=architecture, ramModule:=ramModuleGB * GiB)
            Assert.Equal(expected, form.lblResult.Text)
        End Using
    End Sub
End Class
