Option Strict Off
Option Explicit On

Imports System.IO

Partial Public Class frmRunSequence
    Inherits System.Windows.Forms.Form

#Region " Save "
    Private Sub imgSequenceSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequenceSave.Click
        Dim FileName2 As String
        Dim Filename As String = ""
        Dim s As String = ""

        frmMain.sndKeyClick.Play()

        'open file selection screen
        frmMain.fLoadSave.lblLoadSaveTitle.Text = "Select Directory and Enter Filename"
        frmMain.fLoadSave.FileType = ".pdf"
        frmMain.fLoadSave.SaveMode = True
        frmMain.fLoadSave.lblPath.Text = "\Data"
        frmMain.fLoadSave.StartPath = "\Data"
        frmMain.fLoadSave.RootPath = "\Hard Disk\BRIRODOR-2400"
        frmMain.fLoadSave.LastPath = frmMain.fLoadSave.StartPath
        frmMain.fLoadSave.FilterType = 3      'PDF
        frmMain.fLoadSave.cboPdfResultsFilter.SelectedIndex = 0
        frmMain.fLoadSave.UpdateFileList()
        If (frmMain.fLoadSave.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Filename = frmMain.fLoadSave.FullFilename
        End If

        frmMain.fLoadSave.Hide()
        Me.Show()

        ' The load/save dialog is shared, so its filter is reset here to keep the PDF filter from
        ' carrying over to later uses.
        frmMain.fLoadSave.FilterType = 0
        ' Filename is still empty when the dialog is cancelled.
        If Filename = "" Then Exit Sub

        'if file exists, ask if wish to overwrite.
        If IO.File.Exists(Filename) Then
            frmMain.sndQuestion.Play()
            If GalveviaMsgbox("This file already Exists." & vbCrLf & "Are you sure you want to overwrite it?", MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' Index 0 opens the report menu instead of writing a file; the overwrite prompt above has
        ' already run for both paths.
        If frmMain.fLoadSave.cboPdfResultsFilter.SelectedIndex = 0 Then
            'if SEQUENCE file
            pnlPdfMenu.Visible = True
            pnlPdfMenu.BringToFront()

        Else
            'save data to file
            FileName2 = Replace(Filename, "\Hard Disk\BRIRODOR-2400\", "")
            FileName2 = Replace(FileName2, "Data\", "")
            FileName2 = Replace(FileName2, ".tst", "")

            Dim I As Integer

            Using objWriter As New StreamWriter(Filename)
                ' Lines end in CR LF on every platform: the signature offset below counts 2 for it.
                objWriter.NewLine = vbCrLf
                objWriter.WriteLine("BRIRODOR-2400 AutoSequence Results")
                objWriter.WriteLine("Versions: ," & frmMain.fToolsScreen.lblFirmware.Text & "," _
                                                  & frmMain.fToolsScreen.lblSoftware.Text & "," _
                                                  & frmMain.fToolsScreen.lblOsVersion.Text & "," _
                                                  & frmMain.lblSerialNumber.Text & "," _
                                                  & CalDueDate & "," _
                                                  & TestDate)

                ' This is the upper bound of the results array, so it is one less than the entry
                ' count.
                objWriter.WriteLine(UBound(AutoSequenceResults))
                For I = 0 To UBound(AutoSequenceResults)
                    s = AutoSequenceResults(I)
                    ' Embedded line breaks (CR LF, LF or CR) become Chr(2) so that each entry
                    ' stays on one line of the file.
                    s = Replace(Replace(Replace(s, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2))
                    objWriter.WriteLine(s)
                Next
                For I = 0 To UBound(AutoSequenceResults)
                    s = frmMain.fAutoSeqScreen.AutoSequence(I)
                    s = Replace(Replace(Replace(s, vbCrLf, Chr(2)), vbLf, Chr(2)), vbCr, Chr(2))
                    objWriter.WriteLine(s)
                Next

                objWriter.WriteLine(frmMain.fDutInfo.txtDutIdNumber.Text)
                objWriter.WriteLine(frmMain.fDutInfo.txtDutManuf.Text)
                objWriter.WriteLine(frmMain.fDutInfo.txtDutModel.Text)
                objWriter.WriteLine(frmMain.fDutInfo.txtDutSerialNum.Text)
                objWriter.WriteLine(frmMain.fDutInfo.txtDutTestedBy.Text)
                ' Flush before measuring so that FileInfo sees every text byte written so far.
                objWriter.Flush()

                Dim f As New System.IO.FileInfo(Filename)
                ' This records the byte offset where the signature bitmap begins: the current
                ' length, plus the digits of this number, plus 2 for its CRLF. For example, a
                ' length of 1234 gives 1234 + 4 + 2 = 1240, and 9995 gives 9995 + 5 + 2 = 10002
                ' (the digits of the offset itself, which may be one more than the length's).
                objWriter.WriteLine(f.Length + 2 + Len(Format(f.Length + 2 + Len(Format(f.Length, "0")), "0")))

                objWriter.Close()

                'Save Signature
                Dim fs As System.IO.FileStream = New System.IO.FileStream(Filename, System.IO.FileMode.Append)
                Dim fswr As New System.IO.BinaryWriter(fs)
                Dim buff As Byte()
                Dim SignatureImageStream As New MemoryStream()
                frmMain.fSignature.InkBox1.Image.Save(SignatureImageStream, System.Drawing.Imaging.ImageFormat.Bmp)

                buff = SignatureImageStream.ToArray()
                fswr.Write(buff)

                fswr.Close()
                SignatureImageStream.Close()
                fs.Close()
            End Using

        End If
    End Sub
#End Region

#Region " Print Report "
    Private Sub imgSequencePrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequencePrint.Click
        frmMain.sndKeyClick.Play()
        ' The flag must be set before the report call, which runs next.
        PrintDetails = False                'Don't print details.
        PrintAutoSequenceReport()

    End Sub

    Private Sub imgSequencePrintDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgSequencePrintDetails.Click
        frmMain.sndKeyClick.Play()
        PrintDetails = True                 'Print details.
        PrintAutoSequenceReport()

    End Sub
#End Region


End Class
