''' <summary>
''' Works as a launcher panel. At load it fills a drop-down with the full paths of the subfolders of
''' the working directory. Eighteen buttons each join the chosen path to a fixed relative path under
''' "\runtime" and open that folder in the shell, creating it first if the open fails. Two more
''' buttons open the chosen folder or the working directory, and one shows a color dialog. Three
''' radio buttons scan all running processes and set one priority class on those whose names match a
''' fixed list, and three more swap the picture in PictureBox1. The drop-down, filled once in
''' Form1_Load, is the only state the folder buttons share, so each of them depends on that load
''' having succeeded.
''' </summary>
Public Class Form1
''' <summary>
''' Runs once before the form is shown, so the default picture and the folder list are in place
''' before any button can be clicked.
''' </summary>
Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Uses the same embedded image that RadioButton4 selects later.
        PictureBox1.Image = My.Resources.colors
        Try ' Try to add subfolders to ComboBox
            ' GetDirectories returns full paths; run from "C:\App", a subfolder appears as
            ' "C:\App\Models", and that string is what every folder button later joins onto. A
            ' working directory with no subfolders gives an empty array and an empty list rather
            ' than an exception, so the Catch is reached only when the enumeration itself throws.
            ComboBox1.Items.AddRange(IO.Directory.GetDirectories(IO.Directory.GetCurrentDirectory))
        Catch ex As Exception
            ' End stops the whole application at once, so the form is never shown after this
            ' message.
            MsgBox("No subfolders found. Now exiting.", MsgBoxStyle.Critical) 'If not print error
            End
        End Try
    End Sub
''' <summary>
''' Opens the runtime folder of the chosen entry; the Try/Catch below is the create-on-demand
''' pattern that each later folder button repeats with its own relative path.
''' </summary>
Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With nothing selected the joined path would start at the drive's root, so nothing is done.
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        ' SelectedItem is typed Object, so + joins it to the string at run time; "C:\App\Models"
        ' becomes "C:\App\Models\runtime", and the shell opens that folder.
        Try
            'Try to open folder...
            Process.Start(ComboBox1.SelectedItem + "\runtime", Me.Focus)
        Catch ex As Exception
            ' The Catch takes any exception from the first start, not only a missing folder.
            ' CreateDirectory does nothing if the folder already exists. The second start has no
            ' Try of its own, so an exception from it propagates out of this handler.
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime") 'If not create it
            Process.Start(ComboBox1.SelectedItem + "\runtime", Me.Focus) 'Then open it
        End Try
    End Sub
''' <summary>
''' Same pattern, one level deeper, for the Geometries folder inside runtime.
''' </summary>
Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'Try to open folder...
            Process.Start(ComboBox1.SelectedItem + "\runtime\Geometries", Me.Focus) 'then open it
        Catch ex As Exception
            ' CreateDirectory builds every missing level, so if runtime does not exist either,
            ' both runtime and Geometries are made by this one call.
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Geometries") 'if not...create it
            Process.Start(ComboBox1.SelectedItem + "\runtime\Geometries", Me.Focus) 'then open it
        End Try
    End Sub
''' <summary>
''' Same pattern for the Textures folder inside runtime.
''' </summary>
Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Textures", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Textures")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Textures", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Same pattern for the Python folder inside runtime.
''' </summary>
Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Python", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Python")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Python", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Same pattern for the Readme's folder inside runtime.
''' </summary>
Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            ' The apostrophe is part of the folder name and needs no escaping inside a VB string.
            Process.Start(ComboBox1.SelectedItem + "\runtime\Readme's", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Readme's")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Readme's", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Same pattern for the Weblinks folder inside runtime.
''' </summary>
Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Weblinks", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Weblinks")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Weblinks", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Opens runtime\Libraries, the parent of the folders opened by Button5 through Button15.
''' </summary>
Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Opens runtime\Libraries\Camera. If runtime is missing entirely, the single CreateDirectory in
''' the Catch makes runtime, Libraries and Camera together before the retry.
''' </summary>
Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Camera", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Camera")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Camera", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Character subfolder; the same shape as Button5, differing only in the last path part.
''' </summary>
Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Character", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Character")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Character", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Collections subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Collections", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Collections")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Collections", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Face subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Face", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Face")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Face", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Hair subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Hair", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Hair")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Hair", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Hand subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Hand", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Hand")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Hand", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Light subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Light", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Light")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Light", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Materials subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Materials", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Materials")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Materials", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Pose subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Pose", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Pose")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Pose", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Props subfolder of Libraries, using the same open-or-create steps.
''' </summary>
Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Props", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Props")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Props", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Last of the Libraries buttons, for the Scene subfolder.
''' </summary>
Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If ComboBox1.SelectedItem Is Nothing Then Exit Sub
        Try 'try to open
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Scene", Me.Focus)
        Catch ex As Exception
            IO.Directory.CreateDirectory(ComboBox1.SelectedItem + "\runtime\Libraries\Scene")
            Process.Start(ComboBox1.SelectedItem + "\runtime\Libraries\Scene", Me.Focus) 'if not, then create
        End Try
    End Sub
''' <summary>
''' Opens the chosen folder itself. Unlike the runtime buttons, it has no Nothing check and no
''' create step.
''' </summary>
Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' With nothing selected, or with the folder deleted since load, the start throws and the
        ' empty Catch swallows it, so the click does nothing visible.
        Try
            Process.Start(ComboBox1.SelectedItem, Me.Focus) 'Open selected folder
        Catch ex As Exception
            'No need to create folder when folder selected is not there,
            'as these
            'were supplied with Form1_Load, when making up the list
            'of folders to chose from.
        End Try
    End Sub
''' <summary>
''' Opens the working directory as read at click time. Nothing in this class changes it, so it is
''' the folder whose subfolders filled the list.
''' </summary>
Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Try
            Process.Start(IO.Directory.GetCurrentDirectory, Me.Focus) 'Open Parent folder
        Catch ex As Exception
        End Try
    End Sub
Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' ShowDialog is modal, so the form waits here until the dialog is closed.
        ColorDialog1.ShowDialog()
    End Sub
''' <summary>
''' Sets the Normal priority class on each running process whose name passes one of eight tests:
''' seven exact names and one Like pattern. Checked is not tested, so this also runs when the button
''' is being unchecked.
''' </summary>
Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        'Set priorities to different programs
        Dim p() As Process
        ' Each test has its own Try and its own fresh process list. An exception, such as a
        ' refused priority change on one process, ends only that block's loop and skips the rest
        ' of its matches; the following blocks still run.
        Try
            ' GetProcesses returns a snapshot, so a process that exits before its turn raises on
            ' the PriorityClass assignment and lands in the empty Catch.
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                ' ProcessName holds the name without a path or extension, and each test but the last
                ' is a whole-string match, so each name to handle needs its own block.
                If proc.ProcessName = "Poser executable file" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser.exe" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRender" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRenderer" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Render" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Renderer" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                ' Like with * on both sides matches the text anywhere in the name: "myposer2"
                ' matches, "Render" does not. Whether case counts follows the project's Option
                ' Compare setting. A process also caught by an exact test is simply set again to
                ' the same class.
                If proc.ProcessName Like "*poser*" Then
                    proc.PriorityClass = ProcessPriorityClass.Normal
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
''' <summary>
''' Same eight tests as RadioButton2_CheckedChanged, but setting AboveNormal. Like that handler, it
''' also fires on uncheck.
''' </summary>
Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        'Set priorities to different programs
        Dim p() As Process
        ' Each block again rescans the process list, so a process started between blocks can still
        ' be caught by a later test.
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser executable file" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser.exe" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRender" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRenderer" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Render" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Renderer" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName Like "*poser*" Then
                    proc.PriorityClass = ProcessPriorityClass.AboveNormal
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
''' <summary>
''' Third copy of the scan, setting BelowNormal. The class left on a matching process is whichever
''' of the three handlers ran last for it.
''' </summary>
Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Dim p() As Process
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser executable file" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser.exe" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRender" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "FFRenderer" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Poser" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Render" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                If proc.ProcessName = "Renderer" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            p = System.Diagnostics.Process.GetProcesses()
            For Each proc As Process In p
                ' Same substring pattern as in the other two handlers, so all three reach the same
                ' set of processes.
                If proc.ProcessName Like "*poser*" Then
                    proc.PriorityClass = ProcessPriorityClass.BelowNormal
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
''' <summary>
''' The three picture radio buttons change only PictureBox1.Image, each to its own embedded
''' resource, and never touch process priorities.
''' </summary>
Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        PictureBox1.Image = My.Resources.colors
    End Sub
Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Shows the second embedded color image.
        PictureBox1.Image = My.Resources.colors2
    End Sub
Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' Shows the third embedded color image.
        PictureBox1.Image = My.Resources.colors3
    End Sub
End Class
