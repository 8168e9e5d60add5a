'Two forms on two threads hang under Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a real Form1 through ShowIn, drives its controls directly and disposes it with
''' Using, so no form outlives its test.
''' </summary>
Public Class Form1Tests

    'Starts Form1 as the program does (New, then Show) in a new working folder holding the given subfolders.
    Private Shared Function ShowIn(ParamArray subfolders() As String) As Form1
        ' A random temp name gives each test its own empty working folder, so folders left by
        ' earlier runs cannot show up in the combo box.
        Dim work As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each name As String In subfolders
            Directory.CreateDirectory(Path.Combine(work, name))
        Next
        ' CreateDirectory also makes missing parents, so this line only matters when no subfolders
        ' were passed.
        Directory.CreateDirectory(work)
        ' The form reads the current directory when it loads, so it has to be set before Show runs
        ' the Load handler.
        Environment.CurrentDirectory = work
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Load_ListsEachSubfolderAsFullPath()
        Using form As Form1 = ShowIn("alpha", "beta")
            Dim work As String = Environment.CurrentDirectory
            ' Sorting makes the comparison independent of the order in which the directories were
            ' enumerated.
            Dim items As String() = form.ComboBox1.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray()
            Assert.Equal({Path.Combine(work, "alpha"), Path.Combine(work, "beta")}, items)
        End Using
    End Sub

    <Theory>
    <InlineData("Button1", "runtime")>
    <InlineData("Button2", "runtime/Geometries")>
    <InlineData("Button3", "runtime/Textures")>
    <InlineData("Button16", "runtime/Python")>
    <InlineData("Button17", "runtime/Readme's")>
    <InlineData("Button18", "runtime/Weblinks")>
    <InlineData("Button4", "runtime/Libraries")>
    <InlineData("Button5", "runtime/Libraries/Camera")>
    <InlineData("Button6", "runtime/Libraries/Character")>
    <InlineData("Button7", "runtime/Libraries/Collections")>
    <InlineData("Button8", "runtime/Libraries/Face")>
    <InlineData("Button9", "runtime/Libraries/Hair")>
    <InlineData("Button10", "runtime/Libraries/Hand")>
    <InlineData("Button11", "runtime/Libraries/Light")>
    <InlineData("Button12", "runtime/Libraries/Materials")>
    <InlineData("Button13", "runtime/Libraries/Pose")>
    <InlineData("Button14", "runtime/Libraries/Props")>
    <InlineData("Button15", "runtime/Libraries/Scene")>
    Public Sub FolderButton_LeavesItsFolderOnDisk(button As String, folder As String)
        Using form As Form1 = ShowIn("item")
            Dim click As Action =
                Sub()
                    Try
                        DirectCast(form.Controls(button), Button).PerformClick()
                    Catch ex As Win32Exception
                        'Mono 6.8 cannot open a folder, so the retry after the create throws.
                    End Try
                End Sub
            ' With nothing selected in the combo box, a click must not create the folder at the
            ' root of the working path.
            click()
            Assert.False(Directory.Exists(Path.Combine(Path.GetPathRoot(Environment.CurrentDirectory), folder)))
            ' Index 0 is the only entry, the "item" subfolder, so the second click should create
            ' the folder beneath it.
            form.ComboBox1.SelectedIndex = 0
            click()
            Assert.True(Directory.Exists(Path.Combine(form.ComboBox1.SelectedItem, folder)))
        End Using
    End Sub

    <Fact>
    Public Sub DotButtons_DropTheErrorAndCreateNothing()
        Using form As Form1 = ShowIn("item")
            form.ComboBox1.SelectedIndex = 0
            ' Deleting the selected folder means Button19 and Button20 act on a missing path; the
            ' test passes only if neither click throws or recreates it.
            Directory.Delete(form.ComboBox1.SelectedItem)
            form.Button19.PerformClick()
            form.Button20.PerformClick()
            Assert.False(Directory.Exists(form.ComboBox1.SelectedItem))
        End Using
    End Sub

    <Fact>
    Public Sub ColorPicker_ShowsColorDialog()
        Using form As Form1 = ShowIn()
            Dim dialogUp As Boolean = False
            ' PerformClick blocks while the modal dialog runs its own message loop, and this timer
            ' fires inside that loop. It stops first so it fires once, then closes any form other
            ' than the main one.
            Using timer As New Timer With {.Interval = 500}
                AddHandler timer.Tick,
                    Sub()
                        timer.Stop()
                        ' ToArray copies the collection because closing a form removes it from
                        ' OpenForms during the loop.
                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                            If open IsNot form Then
                                dialogUp = True
                                open.Close()
                            End If
                        Next
                    End Sub
                timer.Start()
                form.Button21.PerformClick()
            End Using
            Assert.True(dialogUp)
        End Using
    End Sub

    <Fact>
    Public Sub ChartButtons_ShowTheirChart()
        Using form As Form1 = ShowIn()
            ' Only the top-left pixel is compared, as a cheap check of which resource image is
            ' currently shown.
            Dim shown As Func(Of Color) = Function() DirectCast(form.PictureBox1.Image, Bitmap).GetPixel(0, 0)
            form.RadioButton5.Checked = True
            Assert.Equal(Global.RuntimeDirs.My.Resources.colors2.GetPixel(0, 0), shown())
            form.RadioButton6.Checked = True
            Assert.Equal(Global.RuntimeDirs.My.Resources.colors3.GetPixel(0, 0), shown())
            form.RadioButton4.Checked = True
            Assert.Equal(Global.RuntimeDirs.My.Resources.colors.GetPixel(0, 0), shown())
        End Using
    End Sub

    'Starts stubs/render.sh under the given name from a shell that exits at once, since Mono names a
    'child of its own by its whole path, and waits for the name before Mono first looks at the process.
    Private Shared Function StartStandIn(name As String) As Process
        Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "render.sh")
        Dim shell As New ProcessStartInfo("bash", "-c ""'" & script & "' " & name & " >/dev/null & echo $!""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Dim id As String = Process.Start(shell).StandardOutput.ReadLine()
        ' This waits at most 100 × 50 ms = 5 s, then goes on even if the name never appeared.
        For i As Integer = 1 To 100
            If File.ReadAllText("/proc/" & id & "/comm").Trim() = name Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return Process.GetProcessById(CInt(id))
    End Function

    Private Shared Function Nice(process As Process) As Integer
        ' In the space-split /proc stat line, index 18 is the nice value. This holds only while
        ' the process name has no spaces, which is true of the three names used here.
        Return CInt(File.ReadAllText("/proc/" & process.Id & "/stat").Split(" "c)(18))
    End Function

    <Fact>
    Public Sub PriorityButtons_SetTheRenderProcessNice()
        Dim render As Process = StartStandIn("Render")
        ' "Other" is a control process: its nice value must stay 0 through every button.
        Dim other As Process = StartStandIn("Other")
        Dim ffRender As Process = StartStandIn("FFRender")
        Try
            Using form As Form1 = ShowIn()
                form.RadioButton1.Checked = True
                Assert.Equal(-5, Nice(render))
                Assert.Equal(-5, Nice(ffRender))
                form.RadioButton3.Checked = True
                Assert.Equal(10, Nice(render))
                Assert.Equal(10, Nice(ffRender))
                Assert.Equal(0, Nice(other))
                form.RadioButton2.Checked = True
                Assert.Equal(0, Nice(render))
                Assert.Equal(0, Nice(ffRender))
            End Using
        Finally
            ffRender.Kill()
            render.Kill()
            other.Kill()
        End Try
    End Sub
End Class
