' Menu and control event handlers for the main form. Value changes on the numeric inputs re-run
' CalcTechVal with a group number. The File menu saves and loads every setting to a .drj text file
' whose field order must match in both directions, prints a captured image of the form, and opens
' the help and license windows. Opening, saving and printing are blocked when DEMO is set. The
' load and save handlers share the global xstr and use the fixed file number 1.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub CurLevelS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurLevelS.ValueChanged
        ' CurLevelS, ResistS and MSudS all pass 3, so any of them re-runs the same calculation
        ' group.
        CalcTechVal(3)
    End Sub

    Private Sub ResistS_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistS.ValueChanged
        CalcTechVal(3)
    End Sub

    Private Sub TechWtS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechWtS.ValueChanged
        ' Both weight controls, TechWtS and TechWtB, pass 0 rather than their own group's number.
        CalcTechVal(0)
    End Sub

    Private Sub SupportBK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportBK.ValueChanged
        ' SupportBK, CurLevelBK and ResistBK all pass 4.
        CalcTechVal(4)

    End Sub

    Private Sub CurLevelBK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurLevelBK.ValueChanged
        CalcTechVal(4)
    End Sub

    Private Sub ResistBK_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResistBK.ValueChanged
        CalcTechVal(4)
    End Sub

    Private Sub TechWtB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechWtB.ValueChanged
        CalcTechVal(0)
    End Sub

    Private Sub MSudD_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSudD.ValueChanged
        CalcTechVal(1)
    End Sub

    Private Sub MSudN_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSudN.ValueChanged
        CalcTechVal(2)
    End Sub

    Private Sub MSudS_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSudS.ValueChanged
        CalcTechVal(3)
    End Sub

#Region "Demo"

    ''' <summary>
    ''' Only x = 1 sets a message. Any other value leaves xstr as the last caller set it, so the
    ''' alert shows stale text.
    ''' </summary>
    Private Sub Demo_sub(ByVal x)
        Select Case x
            Case 1
                xstr = "File functions"
        End Select
        MsgBox("Demo does not include any " & xstr, 0, "DEMO Alert")
    End Sub

#End Region

    Private Sub MenuItemF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF1.Click
        If DEMO Then
            Demo_sub(1)
            Exit Sub
        End If
        ' Only .drj files are offered here, even though the save dialog also allows .txt.
        OpenFileDialog1.Filter = "DRJ files(*.drj)|*.drj"
        ' Display an OpenFileDialog form.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The user clicked the OK button.
            Loadfile = OpenFileDialog1.FileName
            If File.Exists(Loadfile) = False Then
                MsgBox("File Not Found", 0, "File Alert!")
                Exit Sub
            End If
            Try
                ' File number 1 is hard-coded, so every exit path, including the Catch, closes it
                ' before another open can reuse the number.
                FileOpen(1, Loadfile, OpenMode.Input)
                Input(1, xstr)
                ' The first field must equal filehead, which the save handler writes first. Any
                ' other file is rejected before any setting changes.
                If xstr <> filehead Then
                    MsgBox("Not Valid DRJ file", 0, "File Alert!")
                    FileClose(1)
                    Exit Sub
                End If
                ' Input reads comma-separated fields one after another regardless of line breaks.
                ' The order below must stay identical to the write order in MenuItemF2_Click.
                For i = 1 To 10
                    Input(1, MFStrgth(i))
                    Input(1, MFval(i))
                Next
                Input(1, MFrev)
                ' Assigning a control's Value can raise its ValueChanged event, so the handlers
                ' above may run CalcTechVal several times during loading.
                Input(1, VIXval.Value)
                Input(1, MSudD.Value)
                Input(1, MSudN.Value)
                Input(1, MSudS.Value)
                Input(1, TechWtD.Value)
                Input(1, SupportD.Value)
                Input(1, CurLevelD.Value)
                Input(1, ResistD.Value)
                Input(1, TechWtN.Value)
                Input(1, SupportN.Value)
                Input(1, CurLevelN.Value)
                Input(1, ResistN.Value)
                Input(1, TechWtS.Value)
                Input(1, SupportS.Value)
                Input(1, CurLevelS.Value)
                Input(1, ResistS.Value)
                Input(1, TechWtB.Value)
                Input(1, SupportBK.Value)
                Input(1, CurLevelBK.Value)
                Input(1, ResistBK.Value)
                Input(1, CalStrQ.Value)
                Input(1, CalStrM.Value)
                Input(1, CalStrW.Value)
                Input(1, CalStrD.Value)
                Input(1, CalStrS.Value)
                ' The saved field is Qtr, the quarter current at save time. It is read into Qchk
                ' so it can be compared with the current Qtr below.
                Input(1, Qchk)
                Input(1, Q1st)
                Input(1, CalValMon.Value)
                Input(1, CalValYd.Value)
                Input(1, DayCycUD.Value)
                Input(1, OMVwtMF.Value)
                Input(1, OMVwtT.Value)
                Input(1, OMVwtC.Value)
                FileClose(1)
                ' Recalculation runs only after all fields are read, so it sees the full loaded
                ' state.
                MF_set()
                RestButton.Text = "Restore Defaults"
                CalcMktVal()
                MsgBox("Data Loaded", 0, "Action Performed")
                ' A file saved in a different quarter discards its stored Q1st.
                If Qchk <> Qtr Then Q1st = 0
                ' In the first month, if day31 is below 4 with day7 = 1, or if day31 = 1, Q1st is
                ' overwritten with Dval. For example, mnth = 1, day31 = 2 and day7 = 1 takes this
                ' branch.
                If ((mnth - 1 = 0) And ((day31 < 4 And day7 = 1) Or day31 = 1)) Then Q1st = Dval
                limra(Q1st, 10)
                calcQtr()

            Catch
                ' A failure partway through leaves the fields read so far already applied to the
                ' controls.
                MsgBox("File Error", 0, "File Alert!")
                FileClose(1)
            End Try
        Else
            xstr = "Cancel"
            MsgBox("File " & xstr, 0, "File Alert!")
        End If
    End Sub
    
    Private Sub MenuItemF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF2.Click
        If DEMO Then
            Demo_sub(1)
            Exit Sub
        End If
        SaveFileDialog1.Filter = "DRJ files(*.drj)|*.drj|text files(*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Loadfile = SaveFileDialog1.FileName
            Try
                ' OpenMode.Output replaces any existing file at this path.
                FileOpen(1, Loadfile, OpenMode.Output)
                ' WriteLine quotes strings and separates values with commas, which is the form
                ' Input expects when loading.
                WriteLine(1, filehead)
                For i = 1 To 10
                    ' These twenty values go on a single line, and the next WriteLine continues
                    ' that same line.
                    Write(1, MFStrgth(i), MFval(i))
                Next
                WriteLine(1, MFrev, VIXval.Value)
                WriteLine(1, MSudD.Value, MSudN.Value, MSudS.Value)
                WriteLine(1, TechWtD.Value, SupportD.Value, CurLevelD.Value, ResistD.Value)
                WriteLine(1, TechWtN.Value, SupportN.Value, CurLevelN.Value, ResistN.Value)
                WriteLine(1, TechWtS.Value, SupportS.Value, CurLevelS.Value, ResistS.Value)
                WriteLine(1, TechWtB.Value, SupportBK.Value, CurLevelBK.Value, ResistBK.Value)
                WriteLine(1, CalStrQ.Value, CalStrM.Value, CalStrW.Value, CalStrD.Value, CalStrS.Value)
                ' Qtr is written in the position that the load handler reads into Qchk.
                WriteLine(1, Qtr, Q1st)
                WriteLine(1, CalValMon.Value, CalValYd.Value, DayCycUD.Value)
                WriteLine(1, OMVwtMF.Value, OMVwtT.Value, OMVwtC.Value)
                FileClose(1)
                MsgBox("Data Saved", 0, "Action Performed")
            Catch
                MsgBox("File Error", 0, "File Alert!")
                FileClose(1)
            End Try
        Else
            xstr = "Cancel"
            MsgBox("File " & xstr, 0, "File Alert!")

        End If
    End Sub

    Private Sub MenuItemF3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemF3.Click
        If DEMO Then
            Demo_sub(1)
            Exit Sub
        End If
        Try
            ' A fresh PrinterSettings makes the dialog start from default settings rather than the
            ' previous choice.
            PrintDialog1.PrinterSettings = New Printing.PrinterSettings
            If (PrintDialog1.ShowDialog() = DialogResult.OK) Then
                ' The document prints with the printer and options chosen in the dialog.
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                ' The form image must be captured into memoryImage before Print raises PrintPage,
                ' which draws it.
                Call CaptureScreen(Me)
                PrintDocument1.Print()
                MsgBox("Print done", 0, "Action Performed")
            Else
                If DialogResult.OK Then
                    xstr = "Cancel"
                Else
                    xstr = "Error"
                End If
                MsgBox("Print " & xstr, 0, "Print Alert!")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ' bit-map printing
    
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, _
                    ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The captured form bitmap is drawn once at offset 35, 50 from the page origin, so the
        ' output is always a single page.
        e.Graphics.DrawImage(memoryImage, 35, 50)

    End Sub
    
    Private Sub MenuItemH1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemH1.Click
        Dim HelpForm As New FormH
        ' The relative path resolves against the current working directory, not necessarily the
        ' program folder.
        If File.Exists("SMM-user_guide.txt") Then
            HelpForm.Show()
        Else
            MsgBox("User's Guide file not found; please read the User's Guide" & _
            " on the BranoBex web site.", 0, "Help Alert!")
        End If
    End Sub

    Private Sub MenuItemH2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemH2.Click
        Dim licform As New FormL
        ' FormL is created even when the file is missing, but it is only shown if the file exists.
        If File.Exists("BranoBex-EULA.txt") Then
            licform.Show()
        Else
            MsgBox("EULA file not found; please read the license on the BranoBex" & _
            " web site.", 0, "Help Alert!")
        End If
    End Sub

    Private Sub MenuItemH3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemH3.Click
        Call IntroBox_Init()
    End Sub

End Class
