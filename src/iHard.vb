''' <summary>
''' Fills the iHardware panel of the default Form1 instance from iHard.txt, which lies beside the
''' program and holds one hardware solution a line.
''' </summary>
Module iHard
    Public ReadOnly iHardFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "iHard.txt")

    Public Sub loadihard()
        Form1.LBhardWare.Items.Clear()
        If IO.File.Exists(iHardFile) Then
            Form1.TxtLoadiHard.Text = IO.File.ReadAllText(iHardFile)
        Else
            Form1.TxtLoadiHard.Text = ""
        End If
        For Each solution As String In Form1.TxtLoadiHard.Lines
            If solution.Trim() <> "" Then
                Form1.LBhardWare.Items.Add(solution)
            End If
        Next
    End Sub
End Module
