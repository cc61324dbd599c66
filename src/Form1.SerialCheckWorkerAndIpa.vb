' Checks an 11-character serial typed into a text box and reports capacity, manufacture year, week
' and a flash-risk verdict. The same partial class also holds cross-thread UI helpers, a
' background worker that runs named jobs, and the drag-and-drop upload and listing of .ipa files
' on a connected device. Worker code reaches controls only through the *_ThreadSafe helpers or
' Invoke. The shared multiTrigger field picks the job in DoWork, and the same string returns
' through e.Result so RunWorkerCompleted can run the matching finish step. Dropped files go to one
' fixed downloads folder on the device, after which loadIPA rebuilds the list and its totals.
Imports System.IO
Imports System.Management
Imports System.Text.RegularExpressions
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decodes the serial by 1-based position with Mid: character 3 is the year digit, characters
    ''' 4-5 the week and characters 10-11 a capacity code. The capacity picks one of three
    ''' near-identical branches, and inside each the year digit picks text colour, group heading and
    ''' message. Example: "AB140CDEFNP" gives "NP", so 16GB, year "1" and week "40"; Val("40") is
    ''' 40, which is above 34, so the result is a red "Risky!" and a year label of "2011".
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Dim SerialCharacter As String = TextBoxSerialCheck.Text
        Dim SerialCharacterlen = TextBoxSerialCheck.TextLength
        ' Only the length is tested, not the characters. Having exactly 11 characters makes sure
        ' every Mid call below returns its full width.
        If SerialCharacterlen = 11 Then
            Dim WeekManuf As String = Mid(SerialCharacter, 4, 2)
            Dim CapaManuf As String = ""
            Dim Capachar As String = Mid(SerialCharacter, 10, 2)
            ' Only "DG" maps to 8GB, while two codes each map to 16GB and 32GB. Any other code
            ' leaves CapaManuf empty, so the check falls through to the "Error" branch at the end.
            Select Case Capachar
                Case "DG"
                    CapaManuf = "8GB"
                Case "NP"
                    CapaManuf = "16GB"
                Case "NQ"
                    CapaManuf = "16GB"
                Case "NR"
                    CapaManuf = "32GB"
                Case "NS"
                    CapaManuf = "32GB"
            End Select
            ' The year label is built as "201" or "200" followed by this digit, so "0", "1" and
            ' "2" give 201x and "8" and "9" give 200x.
            Dim YearManuf As String = Mid(SerialCharacter, 3, 1)

            ' In the 8GB branch, year "1" with a week above 34 gets its own warning text. The 16GB
            ' and 32GB branches show the same text for both week ranges.
            If CapaManuf = "8GB" Then
                ' Val reads the week's leading digits, so "08" counts as 8 and a week that is not
                ' numeric counts as 0. The > 34 and < 35 tests together cover every whole week for
                ' the year digit "1".
                If YearManuf = "1" AndAlso Val(WeekManuf) > 34 Then
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 8GB." & vbCrLf & "This iPhone have a new baseband chips that's not support baseband firmware version 6.15" & vbCrLf & "Do not flash to baseband 6.15"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "1" AndAlso Val(WeekManuf) < 35 Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 8GB." & vbCrLf & "Some unlockers are success to update baseband and some are failed." & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "2" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2012." & vbCrLf & "Capacity of this device is 8GB." & vbCrLf & "I never found on the web that they succeed or they failed to update this device." & vbCrLf & "So do not flash it!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "0" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2010." & vbCrLf & "Capacity of this device is 8GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "9" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2009." & vbCrLf & "Capacity of this device is 8GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                ElseIf YearManuf = "8" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2008." & vbCrLf & "And the capacity of this device is 8GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                Else
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = ""
                    TextBoxResult.Text = "Year manufactured not yet added to list."
                End If
                ' These four labels are set after every year case of the branch, the unlisted-year
                ' case included.
                LabelmanualDevice.Text = "iPhone 3GS"
                LabelManualDiskCap.Text = CapaManuf
                LabelmanualSerial.Text = TextBoxSerialCheck.Text
                LabelmanualWeek.Text = WeekManuf
            ElseIf CapaManuf = "16GB" Then
                If YearManuf = "1" AndAlso Val(WeekManuf) > 34 Then
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "Some unlockers are success to update baseband and some are failed." & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "1" AndAlso Val(WeekManuf) < 35 Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "Some unlockers are success to update baseband and some are failed." & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "2" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2012." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "I never found on the web that they succeed or they failed to update this device." & vbCrLf & "So do not flash it!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "0" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2010." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "9" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2009." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                ElseIf YearManuf = "8" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Safe!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2008." & vbCrLf & "Capacity of this device is 16GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                Else
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = ""
                    TextBoxResult.Text = "Year manufactured not yet added to list."
                End If
                LabelmanualDevice.Text = "iPhone 3GS"
                LabelManualDiskCap.Text = CapaManuf
                LabelmanualSerial.Text = TextBoxSerialCheck.Text
                LabelmanualWeek.Text = WeekManuf
            ElseIf CapaManuf = "32GB" Then
                If YearManuf = "1" AndAlso Val(WeekManuf) > 34 Then
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "Some unlockers are success to update baseband and some are failed." & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "1" AndAlso Val(WeekManuf) < 35 Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2011." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "Some unlockers are success to update baseband and some are failed." & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "2" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = "Risky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2012." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "I never found on the web that they succeed or they failed to update this device." & vbCrLf & "So do not flash it!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "0" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Your Lucky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2010." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "201" & YearManuf
                ElseIf YearManuf = "9" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Your Lucky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2009." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                ElseIf YearManuf = "8" Then
                    TextBoxResult.ForeColor = System.Drawing.Color.Lime
                    GroupBox2.Text = "Your Lucky!"
                    TextBoxResult.Text = "This iPhone 3GS is made on week " & WeekManuf & " of year 2008." & vbCrLf & "Capacity of this device is 32GB." & vbCrLf & "You are safe to flash this baseband to version 6.15" & vbCrLf & "Do it at your own risk!"
                    LabelManualYear.Text = "200" & YearManuf
                Else
                    TextBoxResult.ForeColor = System.Drawing.Color.Red
                    GroupBox2.Text = ""
                    TextBoxResult.Text = "Year manufactured not yet added to list."
                End If
                LabelmanualDevice.Text = "iPhone 3GS"
                LabelManualDiskCap.Text = CapaManuf
                LabelmanualSerial.Text = TextBoxSerialCheck.Text
                LabelmanualWeek.Text = WeekManuf
            Else
                TextBoxResult.ForeColor = System.Drawing.Color.Red
                LabelmanualDevice.Text = ""
                LabelManualDiskCap.Text = ""
                LabelmanualSerial.Text = ""
                LabelmanualWeek.Text = ""
                LabelManualYear.Text = ""
                GroupBox2.Text = "Error"
                TextBoxResult.Text = "The serial number you entered is not from iPhone 3GS."
            End If
        Else
            TextBoxResult.ForeColor = System.Drawing.Color.Red
            GroupBox2.Text = "Error"
            TextBoxResult.Text = "Please type 11 digits serial number."
        End If
    End Sub

    ''' <summary>
    ''' Only characters 3 to 5, the year and week positions, are tested for a letter. Mid returns ""
    ''' when the text is shorter than 3 characters, so nothing matches. When one of them is a
    ''' letter, Replace removes every ASCII letter from the whole text, not just those three.
    ''' Writing Text raises TextChanged again, which calls this method once more; that pass finds no
    ''' letter in positions 3 to 5 and stops. The caret goes back one place from where it was,
    ''' clamped at 0 because SelectionStart cannot be negative.
    ''' </summary>
    Public Sub StripNonAlphabetCharacters(input As TextBox)
        Dim rgx As New System.Text.RegularExpressions.Regex("[a-zA-Z]")

        ' Check if Regex matches here (means there are letters).
        If rgx.IsMatch(Mid(input.Text, 3, 3)) Then
            ' Store the cursor position.
            Dim index = Math.Max(input.SelectionStart - 1, 0)

            ' Remove/replace.
            input.Text = rgx.Replace(input.Text, "")

            ' Change cursor position.
            input.SelectionStart = index
        End If
    End Sub

    ''' <summary>
    ''' Runs on every edit, including the edits StripNonAlphabetCharacters makes itself.
    ''' </summary>
    Private Sub TextBoxSerialCheck_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBoxSerialCheck.TextChanged
        StripNonAlphabetCharacters(TextBoxSerialCheck)
    End Sub

    Private Sub ButChecker_Click(sender As System.Object, e As System.EventArgs) Handles ButChecker.Click
        PanelChecker.Visible = True
    End Sub

    Private Sub ButDonate_Click(sender As System.Object, e As System.EventArgs) Handles ButDonate.Click
        ' With a URL as FileName, Start hands it to the shell, which opens the default browser.
        ' This relies on UseShellExecute being True, the .NET Framework default.
        Dim donate As New Process
        donate.StartInfo.FileName = "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID"
        donate.Start()
    End Sub

    ''' <summary>
    ''' One-shot: the timer disables itself so the swap from the start panel to PanelLS happens
    ''' once. PanelStart is moved to Left 500 and hidden.
    ''' </summary>
    Private Sub TimerLoading_Tick(sender As System.Object, e As System.EventArgs) Handles TimerLoading.Tick
        PanelLS.Visible = True
        PanelStart.Left = 500
        PanelStart.Visible = False
        TimerLoading.Enabled = False
    End Sub

    'delegate functions
    Private Delegate Sub changeText_Delegate(changeText As Control, ByVal text As String)
    ''' <summary>
    ''' Each delegate mirrors the parameter list of the *_ThreadSafe method with the same prefix.
    ''' That method is bound to it with AddressOf and called again with the same values, so the two
    ''' signatures must stay in step.
    ''' </summary>
    Private Delegate Sub isEnabled_Delegate(isEnabled As Control, ByVal isTrue As Boolean)
    Private Delegate Sub isVisible_Delegate(isVisible As Control, ByVal isTrue As Boolean)
    Private Delegate Sub additemLView_Delegate(ByVal LView As ListView, ByVal text As ListViewItem)
    Private Delegate Sub clearLView_Delegate(ByVal uLView As ListView)
    Private Delegate Sub addColLView_Delegate(ByVal uLView As ListView, ByVal text As String, ByVal width As Integer)
    Private Delegate Sub addItemLB_Delegate(itemlb As ListBox, ByVal text As String)
    Private Delegate Sub appendTXTrtb_Delegate(rtb As RichTextBox, ByVal text As String)
    Private Delegate Sub selecteditemLB_Delegate(lb As ListBox, ByVal item As String)
    Private Delegate Sub LoadPic_Delegate(pic As PictureBox, ByVal picLoad As Image)

    ''' <summary>
    ''' Every helper below follows one pattern. Off the UI thread, the control reports
    ''' InvokeRequired, so the method calls itself again through the form's Invoke. Invoke runs it
    ''' on the UI thread and blocks the caller until it returns. On that second pass InvokeRequired
    ''' is False and the property is set directly.
    ''' </summary>
    Private Sub changeText_ThreadSafe(changeText As Control, ByVal text As String)
        If (changeText.InvokeRequired) Then
            Dim d As New changeText_Delegate(AddressOf changeText_ThreadSafe)
            ' The object array must list the arguments in parameter order, because Invoke passes
            ' them positionally to the delegate.
            Invoke(d, New Object() {changeText, text})
        Else
            changeText.Text = text
        End If
    End Sub
    Private Sub isEnabled_ThreadSafe(isEnabled As Control, ByVal isTrue As Boolean)
        If (isEnabled.InvokeRequired) Then
            Dim d As New isEnabled_Delegate(AddressOf isEnabled_ThreadSafe)
            Invoke(d, New Object() {isEnabled, isTrue})
        Else
            isEnabled.Enabled = isTrue
        End If
    End Sub
    Private Sub isVisible_ThreadSafe(isVisible As Control, ByVal isTrue As Boolean)
        If (isVisible.InvokeRequired) Then
            Dim d As New isVisible_Delegate(AddressOf isVisible_ThreadSafe)
            Invoke(d, New Object() {isVisible, isTrue})
        Else
            isVisible.Visible = isTrue
        End If
    End Sub
    Private Sub additemLView_ThreadSafe(ByVal LView As ListView, ByVal text As ListViewItem)
        If (LView.InvokeRequired) Then
            Dim d As New additemLView_Delegate(AddressOf additemLView_ThreadSafe)
            Invoke(d, New Object() {LView, text})
        Else
            LView.Items.Add(text)
        End If
    End Sub
    ''' <summary>
    ''' ListView.Clear removes columns as well as items, so callers must rebuild columns with
    ''' addColLView_ThreadSafe afterwards.
    ''' </summary>
    Private Sub clearLView_ThreadSafe(ByVal uLView As ListView)
        If (uLView.InvokeRequired) Then
            Dim d As New clearLView_Delegate(AddressOf clearLView_ThreadSafe)
            Invoke(d, New Object() {uLView})
        Else
            uLView.Clear()
        End If
    End Sub
    ''' <summary>
    ''' The width is in pixels and the new column is appended after any existing ones.
    ''' </summary>
    Private Sub addColLView_ThreadSafe(ByVal uLView As ListView, ByVal text As String, ByVal width As Integer)
        If (uLView.InvokeRequired) Then
            Dim d As New addColLView_Delegate(AddressOf addColLView_ThreadSafe)
            Invoke(d, New Object() {uLView, text, width})
        Else
            uLView.Columns.Add(text, width)
        End If
    End Sub
    Private Sub addItemLB_ThreadSafe(itemlb As ListBox, ByVal text As String)
        If (itemlb.InvokeRequired) Then
            Dim d As New addItemLB_Delegate(AddressOf addItemLB_ThreadSafe)
            Invoke(d, New Object() {itemlb, text})
        Else
            itemlb.Items.Add(text)
        End If
    End Sub
    ''' <summary>
    ''' AppendText adds at the end with no line break, so callers supply their own vbCrLf.
    ''' </summary>
    Private Sub appendTXTrtb_ThreadSafe(rtb As RichTextBox, ByVal text As String)
        If (rtb.InvokeRequired) Then
            Dim d As New appendTXTrtb_Delegate(AddressOf appendTXTrtb_ThreadSafe)
            Invoke(d, New Object() {rtb, text})
        Else
            rtb.AppendText(text)
        End If
    End Sub
    Private Sub selecteditemLB_ThreadSafe(lb As ListBox, ByVal item As String)
        If (lb.InvokeRequired) Then
            Dim d As New selecteditemLB_Delegate(AddressOf selecteditemLB_ThreadSafe)
            Invoke(d, New Object() {lb, item})
        Else
            lb.SelectedItem = item
        End If
    End Sub
    ''' <summary>
    ''' Passing Nothing removes the picture; checkupdatefin uses this to stop the loading
    ''' animations.
    ''' </summary>
    Private Sub LoadPic_ThreadSafe(pic As PictureBox, ByVal picLoad As Image)
        If (pic.InvokeRequired) Then
            Dim d As New LoadPic_Delegate(AddressOf LoadPic_ThreadSafe)
            Invoke(d, New Object() {pic, picLoad})
        Else
            pic.Image = picLoad
        End If
    End Sub
    'checkupdates
    Private Sub checkupdate()
        ' Called from BWmulti_DoWork on the worker thread, so every control access here goes
        ' through the thread-safe helpers.
        changeText_ThreadSafe(Labeljedi, "Application is busy please wait!")
        LoadPic_ThreadSafe(PBLoading, My.Resources.newloading)
        LoadPic_ThreadSafe(PBiCarrierLoading, My.Resources.ajax_loader)
        Try
            ' Any exception from getContent is swallowed and sVers keeps its earlier value. If
            ' that value is "", checkupdatefin skips the update prompt.
            sVers = getContent("http://updates.example/iphoneyeta/getver.php")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs from RunWorkerCompleted, which is raised on the UI thread when the worker was started
    ''' there. That is why the Enabled and Text properties are set directly.
    ''' </summary>
    Private Sub checkupdatefin()
        LoadPic_ThreadSafe(PBLoading, Nothing)
        CheckBoxAuto.Enabled = True
        LBDevice.Enabled = True
        LBModel.Enabled = True
        LBVersion.Enabled = True
        LabelPrince.Text = "Auto updates by ..:SampleDev:.."
        ' Any non-empty server version that differs from Vers counts as an update, not only a
        ' higher one. It enlarges and places PanelUpdate, hides the start panel, shows the
        ' progress bar and starts Timerdlupdater.
        If Not sVers = "" Then
            If Not (sVers = Vers) Then
                PanelUpdate.Left = 30
                PanelUpdate.Top = 125
                PanelUpdate.Width = 301
                PanelUpdate.Height = 451
                PanelStart.Visible = False
                ProgressBar1.Visible = True
                Timerdlupdater.Enabled = True
            End If
        End If
        LoadPic_ThreadSafe(PBiCarrierLoading, Nothing)
        changeText_ThreadSafe(Labeljedi, "Thanks to Alex Tester!")

    End Sub
    ''' <summary>
    ''' Runs off the UI thread the work that multiTrigger names, and passes that name on to
    ''' BWmulti_RunWorkerCompleted.
    ''' </summary>
    Private Sub BWmulti_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BWmulti.DoWork
        ' The result is set before the job runs, so a job that returns normally always reports its
        ' name. RunWorkerCompleted reads it only when e.Error is Nothing, because reading Result
        ' after a failed run rethrows the error.
        e.Result = multiTrigger
        Select Case multiTrigger
            Case "checkupdates"
                checkupdate()
            Case "loadipa"
                ' The list and its progress bar are filled on the UI thread: Mono's GDI+ crashes
                ' when a control paints from two threads at once.
                Invoke(New NoParmDel(AddressOf loadIPA))
            Case "loadeb"
                ' Like "loadipa", Invoke keeps the worker blocked until loadDEB has finished on
                ' the UI thread.
                Invoke(New NoParmDel(AddressOf loadDEB))
            Case "jbmodel"
                ' The three jb jobs run directly on the worker thread; their shared finish step is
                ' jbcomplete in RunWorkerCompleted.
                runjbmodel()
            Case "jbversion"
                runjbversion()
            Case "jbjailbreak"
                runjbjailbreak()
        End Select
    End Sub

    Private Sub BWmulti_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWmulti.RunWorkerCompleted
        If e.Error Is Nothing Then
            ' "loadipa" and "loadeb" have no finish step because their work is done by the time
            ' Invoke returns. A job that throws runs no finish step, since nothing here handles
            ' e.Error.
            Select Case e.Result
                Case "checkupdates"
                    checkupdatefin()
                Case "jbmodel", "jbversion", "jbjailbreak"
                    jbcomplete()
            End Select
        End If
    End Sub

    '''''end delegate
#Region " Drag and drop file "
    ''' <summary>
    ''' Nothing happens unless a device is connected. An upload needs both the downloads folder and
    ''' the app bundle. If the app exists but the folder does not, the user is asked to launch the
    ''' app first. If the app is missing, the install message shows whether or not the folder
    ''' exists.
    ''' </summary>
    Private Sub lstFiles_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstFiles.DragDrop
        If iDevice.IsConnected Then
            If iDevice.Exists("/var/mobile/Documents/Installous/Downloads") AndAlso iDevice.Exists("/Applications/Installous.app") Then

                LabelIpa.Text = "To use this features just drag and drop IPA files inside the listbox to send to installous.And from installous download tab you can install IPA files to your iDevice."
                LabelIpa.ForeColor = Color.White
                If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                    Dim myFiles() As String

                    ' Assign the files to an array.
                    myFiles = e.Data.GetData(DataFormats.FileDrop)
                    ' Loop through the array and upload each file.
                    For Each source As String In myFiles
                        Dim fileName As String = My.Computer.FileSystem.GetName(source)
                        ' An existing name brings up a Yes/No prompt. No skips only that file and
                        ' the loop goes on with the next one.
                        If iDevice.Exists("/var/mobile/Documents/Installous/Downloads/" & fileName) Then
                            Dim ms = MsgBox(fileName & " already exist!Do you want to replace?", MsgBoxStyle.YesNo, "Replace?")
                            If ms = MsgBoxResult.Yes Then
                                LabelIPAStat.Text = "Uploading.. " & fileName
                                copy2ToPhoneAt(source, "/var/mobile/Documents/Installous/Downloads/" & fileName)
                            End If
                        Else
                            LabelIPAStat.Text = "Uploading.. " & fileName
                            copy2ToPhoneAt(source, "/var/mobile/Documents/Installous/Downloads/" & fileName)
                        End If
                    Next
                    ' "Done!" is shown even when every file was skipped. loadIPA then relists the
                    ' folder, so new uploads and totals appear.
                    LabelIPAStat.Text = "Done!"
                    loadIPA()
                End If
            ElseIf iDevice.Exists("/Applications/Installous.app") AndAlso Not iDevice.Exists("/var/mobile/Documents/Installous/Downloads") Then
                LabelIpa.Text = "Installous is not properly ready for uploading ipa.Please launch it first to your device then close it."
                LabelIpa.ForeColor = Color.Red
            ElseIf Not iDevice.Exists("/Applications/Installous.app") Then
                LabelIpa.ForeColor = Color.Red
                LabelIpa.Text = "Installous is not installed.Please install it first from no wifi tool."
            End If
        End If
    End Sub


    ''' <summary>
    ''' The drop is allowed only when every file's extension is ".ipa". The comparison is
    ''' case-sensitive, so ".IPA" is refused.
    ''' </summary>
    Private Sub lstFiles_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstFiles.DragEnter
        Dim myFiles() As String

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            myFiles = e.Data.GetData(DataFormats.FileDrop)
            ' Loop through the array and check the file extension.
            For Each source As String In myFiles
                ' A dropped folder has an empty Extension, so it fails this test and blocks the
                ' whole drop.
                Dim Extension As String = My.Computer.FileSystem.GetFileInfo(source).Extension
                ' The loop stops at the first non-.ipa file, and setting None there overrides the
                ' Copy set for earlier files. An empty file list never sets Effect, leaving the
                ' default.
                If Extension <> ".ipa" Then
                    e.Effect = DragDropEffects.None
                    Exit For
                Else
                    e.Effect = DragDropEffects.Copy
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when no device is connected, so the list keeps its old contents. Items are
    ''' cleared but columns stay. The sorter is removed and lstFilesSortOrder is set to Ascending,
    ''' so rows appear in the order GetFiles returns.
    ''' </summary>
    Private Sub loadIPA()
        If iDevice.IsConnected Then
            Dim totalSize As ULong
            lstFiles.Items.Clear()
            lstFiles.GridLines = True
            lstFiles.ListViewItemSorter = Nothing
            lstFilesSortOrder = SortOrder.Ascending
            lstFiles.ShowGroups = True
            ' Each entry is appended to the folder path below, so entries are used as bare file
            ' names.
            Dim myfiles() As String = iDevice.GetFiles("/var/mobile/Documents/Installous/Downloads")
            Dim iCounter As Integer
            For Each item In myfiles
                iCounter += 1
                IPAProgressBar.Minimum = 0
                ' The bar shows the 1-based count of files processed so far and is set back to 0
                ' after the loop.
                IPAProgressBar.Value = iCounter
                IPAProgressBar.Maximum = myfiles.Count
                ' Image index 0 gives every row the first image of smallImage, which is assigned
                ' as SmallImageList just below.
                Dim lstItm As New ListViewItem(item, 0)
                lstItm.SubItems.Add(fileSizeAsString("/var/mobile/Documents/Installous/Downloads/" & item))
                lstFiles.SmallImageList = smallImage

                Dim iFileSize As ULong
                iFileSize = iDevice.FileSize("/var/mobile/Documents/Installous/Downloads/" & item)
                ' The running total is kept in bytes as a ULong; getSizeIpa formats it for the
                ' summary line.
                totalSize += iFileSize

                lstFiles.Items.Add(lstItm)
            Next
            LabelIPAStat.Text = "Total IPA (" & myfiles.Count & ") - Total size (" & getSizeIpa(totalSize) & ")"
            IPAProgressBar.Value = 0
        End If
    End Sub

    ''' <summary>
    ''' Divides bytes by 1024 as a Double, and the "#" pattern rounds to whole kilobytes with group
    ''' separators. Example: 3,500,000 bytes is 3417.97, shown as "3,418 KB". A file under 512 bytes
    ''' rounds to 0, which this pattern prints as no digits, giving " KB".
    ''' </summary>
    Private Function fileSizeAsString(ByVal sFilePath As String) As String
        Dim iFileSize As ULong
        iFileSize = iDevice.FileSize(sFilePath)
        Return (Format(iFileSize / 1024, "###,###,###,###") & " KB")
    End Function

#End Region
End Class
