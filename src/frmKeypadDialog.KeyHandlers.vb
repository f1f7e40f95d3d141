' Drives an on-screen keyboard dialog that edits one of two text boxes, chosen by the shared
' EnableBackSlash flag: txtNetworkPath when it is set, txtKeyPad otherwise. The character, space,
' backspace, delete and arrow handlers all work at the caret position read from SelectionStart.
' They then put the caret back so typing continues where it left off. When the flag is set, Load
' reads a history of network paths from the registry into NetworkPaths and the combo box, and
' UpdateNetpathHistory appends a new path to that array and writes it back. The dialog closes by
' setting DialogResult, and each closing path through Enter, Escape or Cancel leaves
' EnableBackSlash False, so the caller must set it again before the next display in path mode.
Partial Public Class frmKeypadDialog
    Inherits System.Windows.Forms.Form

    Private Sub txtKeyPad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKeyPad.KeyPress, txtNetworkPath.KeyPress

        ' Characters refused from the physical keyboard; the doubled quote at the end is one quote
        ' character in the list.
        Dim strList As String = "/\:*?<>|"""

        ' In path mode the backslash is dropped from the list so backslash-separated paths can be
        ' typed, while the other characters stay blocked.
        If EnableBackSlash = True Then strList = "/:*?<>|"""
        ' InStr returns a 1-based position or 0, so any match rejects the key, and marking the
        ' event handled stops the text box from inserting it.
        If InStr(strList, e.KeyChar, CompareMethod.Text) > 0 Then
            frmMain.sndError.Play()
            e.Handled = True
            GalveviaMsgbox("The following characters are not allowed" + vbCrLf + vbCrLf + "/ \ : * ? < > | """, vbOKOnly, "Invalid Character")
        Else
            ' Enter is consumed so the text box does not take it as input; in path mode the
            ' history routine decides the result, otherwise a non-empty entry closes with OK and
            ' an empty one with Cancel.
            If e.KeyChar = ControlChars.Cr Then
                frmMain.sndKeyClick.Play()
                e.Handled = True
                If EnableBackSlash Then
                    UpdateNetpathHistory()
                Else
                    If txtKeyPad.Text <> "" Then
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        EnableBackSlash = False
                    Else
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        EnableBackSlash = False
                    End If
                End If
            End If
            ' Escape, character 27, cancels the dialog without changing the entered text.
            If e.KeyChar = ChrW(27) Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                EnableBackSlash = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all 72 character buttons plus the underscore and backslash buttons, and
    ''' each inserts its own TextDefault at the caret of the active box. Example: text "ab" with the
    ''' caret at 1 and a button whose TextDefault is "x" gives "axb" with the caret at 2.
    ''' </summary>
    Private Sub ImageButton1_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ImageButton1.MouseDown, ImageButton2.MouseDown, ImageButton3.MouseDown, ImageButton4.MouseDown, ImageButton5.MouseDown, ImageButton6.MouseDown, ImageButton7.MouseDown, ImageButton8.MouseDown, ImageButton9.MouseDown, ImageButton10.MouseDown, ImageButton11.MouseDown, ImageButton12.MouseDown, ImageButton13.MouseDown, ImageButton14.MouseDown, ImageButton15.MouseDown, ImageButton16.MouseDown, ImageButton17.MouseDown, ImageButton18.MouseDown, ImageButton19.MouseDown, ImageButton20.MouseDown, ImageButton21.MouseDown, ImageButton22.MouseDown, ImageButton23.MouseDown, ImageButton24.MouseDown, ImageButton25.MouseDown, ImageButton26.MouseDown, ImageButton27.MouseDown, ImageButton28.MouseDown, ImageButton29.MouseDown, ImageButton30.MouseDown, ImageButton31.MouseDown, ImageButton32.MouseDown, ImageButton33.MouseDown, ImageButton34.MouseDown, ImageButton35.MouseDown, ImageButton36.MouseDown, ImageButton37.MouseDown, ImageButton38.MouseDown, ImageButton39.MouseDown, ImageButton40.MouseDown, ImageButton41.MouseDown, ImageButton42.MouseDown, ImageButton43.MouseDown, ImageButton44.MouseDown, ImageButton45.MouseDown, ImageButton46.MouseDown, ImageButton47.MouseDown, ImageButton48.MouseDown, ImageButton49.MouseDown, ImageButton50.MouseDown, ImageButton51.MouseDown, ImageButton52.MouseDown, ImageButton53.MouseDown, ImageButton54.MouseDown, ImageButton55.MouseDown, ImageButton56.MouseDown, ImageButton57.MouseDown, ImageButton58.MouseDown, ImageButton59.MouseDown, ImageButton60.MouseDown, ImageButton61.MouseDown, ImageButton62.MouseDown, ImageButton63.MouseDown, ImageButton64.MouseDown, ImageButton65.MouseDown, ImageButton66.MouseDown, ImageButton67.MouseDown, ImageButton68.MouseDown, ImageButton69.MouseDown, ImageButton70.MouseDown, ImageButton71.MouseDown, ImageButton72.MouseDown, imgShiftUnderscore.MouseDown, imgUnderScore.MouseDown, imgBackSlash.MouseDown

        frmMain.sndKeyClick.Play()
        If EnableBackSlash = True Then
            Dim FieldPosition As Integer = txtNetworkPath.SelectionStart()
            ' Assigning Text moves the caret, so the saved position is restored one past the
            ' inserted character.
            txtNetworkPath.Text = txtNetworkPath.Text.Insert(FieldPosition, CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault)
            txtNetworkPath.SelectionStart() = FieldPosition + 1
        Else
            Dim FieldPosition As Integer = txtKeyPad.SelectionStart()
            txtKeyPad.Text = txtKeyPad.Text.Insert(FieldPosition, CType(sender, Resco.Controls.OutlookControls.ImageButton).TextDefault)
            txtKeyPad.SelectionStart() = FieldPosition + 1
        End If
        ' Shift applies to one character only: after the insert the Shift button is released and
        ' the two letter panels swap back.
        If imgShift.Checked = True Then
            imgShift.Checked = False
            pnlCaps.Visible = Not pnlCaps.Visible
            pnlLowerCase.Visible = Not pnlLowerCase.Visible
        End If

    End Sub

    ''' <summary>
    ''' Inserts a space at the caret of the active box and moves the caret past it, as the character
    ''' buttons do.
    ''' </summary>
    Private Sub imgSpace_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgSpace.MouseDown

        frmMain.sndKeyClick.Play()
        If EnableBackSlash = True Then
            Dim FieldPosition As Integer = txtNetworkPath.SelectionStart()
            txtNetworkPath.Text = txtNetworkPath.Text.Insert(FieldPosition, " ")
            txtNetworkPath.SelectionStart() = FieldPosition + 1
        Else
            Dim FieldPosition As Integer = txtKeyPad.SelectionStart()
            txtKeyPad.Text = txtKeyPad.Text.Insert(FieldPosition, " ")
            txtKeyPad.SelectionStart() = FieldPosition + 1
        End If

    End Sub

    Private Sub frmKeypadDialog_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    ''' <summary>
    ''' Both letter panels sit at the same spot, so only their visibility decides which set shows,
    ''' and the dialog starts in lower case; EnableBackSlash must be set before Load for the right
    ''' controls to appear.
    ''' </summary>
    Private Sub frmKeypadDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pnlCaps.Left = 0
        pnlCaps.Top = 50
        pnlCaps.Visible = False
        pnlLowerCase.Left = 0
        pnlLowerCase.Top = 50
        pnlLowerCase.Visible = True
        Me.Width = 320
        Me.Height = 240
        ' The backslash button takes the underscore button's place, and the path combo and edit
        ' box overlay txtKeyPad, so each mode shows one input area.
        imgBackSlash.Location = imgUnderScore.Location
        imgBackSlash.Visible = EnableBackSlash
        cboNetworkPath.Visible = EnableBackSlash
        txtNetworkPath.Visible = EnableBackSlash
        txtKeyPad.Visible = Not EnableBackSlash
        cboNetworkPath.Location = txtKeyPad.Location
        txtNetworkPath.Location = txtKeyPad.Location
        cboNetworkPath.Items.Clear()
        txtNetworkPath.Text = ""
        If EnableBackSlash = True Then
            ' Reads the multi-string history; if the value is absent, the default is a one-element
            ' array holding an empty string.
            NetworkPaths = CType(Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "NetworkPaths", New String() {""}), String())
            For Each NetworkPath As String In NetworkPaths
                ' Empty entries and the Clear History marker are skipped so they never show as
                ' stored paths.
                If (NetworkPath <> "") And (NetworkPath <> "Clear History") Then
                    cboNetworkPath.Items.Add(NetworkPath)
                End If
            Next
            If cboNetworkPath.Items.Count > 0 Then
                ' The index comes from the array's upper bound. Example: {"", "\\srv\a",
                ' "\\srv\b"} has UBound 2, so index 1 is chosen, which is "\\srv\b", the last path
                ' appended, and its text is copied into the edit box.
                cboNetworkPath.SelectedIndex = UBound(NetworkPaths) - 1
                txtNetworkPath.Text = cboNetworkPath.Text
            End If
            ' Clear History is added after the selection, so it is the last item in the list.
            cboNetworkPath.Items.Add("Clear History")
            txtNetworkPath.Focus()
        Else
            txtKeyPad.Focus()
        End If

    End Sub

#Region " Cap Lock and Shift Sub Routines"

    ''' <summary>
    ''' Caps Lock sets the panels from its checked state instead of toggling them, and cancels any
    ''' pending Shift.
    ''' </summary>
    Private Sub imgCapsLock_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgCapsLock.MouseDown

        frmMain.sndKeyClick.Play()
        If imgCapsLock.Checked = True Then
            pnlCaps.Visible = True
            pnlLowerCase.Visible = False
            imgShift.Checked = False
        Else
            pnlCaps.Visible = False
            pnlLowerCase.Visible = True
            imgShift.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Shift swaps the visible panel, so with Caps Lock on it shows lower case for the next
    ''' character.
    ''' </summary>
    Private Sub imgShift_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgShift.MouseDown

        frmMain.sndKeyClick.Play()
        pnlCaps.Visible = Not pnlCaps.Visible
        pnlLowerCase.Visible = Not pnlLowerCase.Visible

    End Sub

#End Region

#Region " Back space and Delete "

    ''' <summary>
    ''' Backspace removes the character before the caret and has nothing to remove at caret 0, where
    ''' it only sounds the error. Example: "abc" with the caret at 2 becomes "ac" with the caret at
    ''' 1.
    ''' </summary>
    Private Sub imgBackSpace_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgBackSpace.MouseDown

        If EnableBackSlash = True Then
            Dim FieldPosition As Integer = txtNetworkPath.SelectionStart()

            If FieldPosition > 0 Then
                frmMain.sndKeyClick.Play()
                ' remove character before cursor
                txtNetworkPath.Text = txtNetworkPath.Text.Remove(FieldPosition - 1, 1)
                ' cursor is kept in the same position
                txtNetworkPath.SelectionStart() = FieldPosition - 1
            Else
                frmMain.sndError.Play()
            End If
        Else
            Dim FieldPosition As Integer = txtKeyPad.SelectionStart()

            If FieldPosition > 0 Then
                frmMain.sndKeyClick.Play()
                ' remove character before cursor
                txtKeyPad.Text = txtKeyPad.Text.Remove(FieldPosition - 1, 1)
                ' cursor is kept in the same position
                txtKeyPad.SelectionStart() = FieldPosition - 1
            Else
                frmMain.sndError.Play()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Delete removes the character after the caret, so it fails only when the caret is at the end
    ''' of the text. Example: "abc" with the caret at 1 becomes "ac" with the caret still at 1.
    ''' </summary>
    Private Sub imgDelete_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgDelete.MouseDown

        If EnableBackSlash = True Then
            Dim FieldPosition As Integer = txtNetworkPath.SelectionStart()

            If FieldPosition < Len(txtNetworkPath.Text) Then
                frmMain.sndKeyClick.Play()
                ' remove character after cursor
                txtNetworkPath.Text = txtNetworkPath.Text.Remove(FieldPosition, 1)
                ' cursor is kept in the same position
                txtNetworkPath.SelectionStart() = FieldPosition
            Else
                frmMain.sndError.Play()
            End If
        Else
            Dim FieldPosition As Integer = txtKeyPad.SelectionStart()

            If FieldPosition < Len(txtKeyPad.Text) Then
                frmMain.sndKeyClick.Play()
                ' remove character after cursor
                txtKeyPad.Text = txtKeyPad.Text.Remove(FieldPosition, 1)
                ' cursor is kept in the same position
                txtKeyPad.SelectionStart() = FieldPosition
            Else
                frmMain.sndError.Play()
            End If
        End If

    End Sub

#End Region

#Region " LeftArrow and RightArrow "

    ''' <summary>
    ''' The arrow buttons move the caret one step within the range 0 to the text length, and sound
    ''' the error at either end.
    ''' </summary>
    Private Sub imgLeftArrow_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgLeftArrow.MouseDown

        If EnableBackSlash = True Then
            If txtNetworkPath.SelectionStart() = 0 Then
                ' cursor already at far left
                frmMain.sndError.Play()
            Else
                frmMain.sndKeyClick.Play()
                ' push cursor one character to the left
                txtNetworkPath.SelectionStart() = txtNetworkPath.SelectionStart() - 1
            End If
        Else
            If txtKeyPad.SelectionStart() = 0 Then
                ' cursor already at far left
                frmMain.sndError.Play()
            Else
                frmMain.sndKeyClick.Play()
                ' push cursor one character to the left
                txtKeyPad.SelectionStart() = txtKeyPad.SelectionStart() - 1
            End If
        End If

    End Sub

    Private Sub imgRightArrow_Mousedown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgRightArrow.MouseDown

        If EnableBackSlash = True Then
            If txtNetworkPath.SelectionStart = Len(txtNetworkPath.Text) Then
                ' cursor already at far right
                frmMain.sndError.Play()
            Else
                frmMain.sndKeyClick.Play()
                ' push cursor one character to the right
                txtNetworkPath.SelectionStart() = txtNetworkPath.SelectionStart() + 1
            End If
        Else
            If txtKeyPad.SelectionStart = Len(txtKeyPad.Text) Then
                ' cursor already at far right
                frmMain.sndError.Play()
            Else
                frmMain.sndKeyClick.Play()
                ' push cursor one character to the right
                txtKeyPad.SelectionStart() = txtKeyPad.SelectionStart() + 1
            End If
        End If

    End Sub

#End Region

#Region " Number Pad Cancel, Clear, and Enter "

    ''' <summary>
    ''' Cancel resets the flag so the next display opens in plain keypad mode unless the caller sets
    ''' it again.
    ''' </summary>
    Private Sub imgNumPadCancel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadCancel.MouseDown

        frmMain.sndKeyClick.Play()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        EnableBackSlash = False

    End Sub

    ''' <summary>
    ''' In path mode both the combo text and the edit box are cleared; the stored history is not
    ''' changed.
    ''' </summary>
    Private Sub imgNumPadClear_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadClear.MouseDown

        frmMain.sndKeyClick.Play()
        If EnableBackSlash = True Then
            cboNetworkPath.Text = ""
            txtNetworkPath.Text = ""
        Else
            txtKeyPad.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Gives the same outcome as pressing Enter on the physical keyboard.
    ''' </summary>
    Private Sub imgNumPadEnter_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadEnter.MouseDown

        frmMain.sndKeyClick.Play()
        If EnableBackSlash = True Then
            UpdateNetpathHistory()
        Else
            If txtKeyPad.Text <> "" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        End If

    End Sub

    ''' <summary>
    ''' The flag is cleared first, so every outcome leaves plain mode set. OK is set before the
    ''' duplicate check, so a path already in the history still closes with OK but is not written
    ''' again.
    ''' </summary>
    Private Sub UpdateNetpathHistory()

        EnableBackSlash = False
        If (txtNetworkPath.Text <> "") And (txtNetworkPath.Text <> "Clear History") Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Dim blnUnique As Boolean = True
            For Each NetworkPath As String In NetworkPaths
                If NetworkPath = txtNetworkPath.Text Then
                    blnUnique = False
                    Exit Sub
                End If
            Next
            ' Grows the array by one, puts the new path at the end where Load looks for the entry
            ' to preselect, and saves the whole array as a multi-string value.
            ReDim Preserve NetworkPaths(UBound(NetworkPaths) + 1)
            NetworkPaths(UBound(NetworkPaths)) = txtNetworkPath.Text
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "NetworkPaths", NetworkPaths, Microsoft.Win32.RegistryValueKind.MultiString)
        Else
            ' An empty box or the Clear History text closes with Cancel and records nothing.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

    End Sub

    ''' <summary>
    ''' Picking Clear History cuts the list down to that one item and stores an array holding one
    ''' empty string, the same shape Load falls back to when nothing is stored. Any other pick
    ''' copies its text into the edit box.
    ''' </summary>
    Private Sub cboNetworkPath_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNetworkPath.SelectedIndexChanged

        If cboNetworkPath.Text = "Clear History" Then
            cboNetworkPath.Items.Clear()
            cboNetworkPath.Items.Add("Clear History")
            NetworkPaths = New String() {""}
            Microsoft.Win32.Registry.SetValue("HKEY_LOCAL_MACHINE\Software\SyraLor", "NetworkPaths", NetworkPaths, Microsoft.Win32.RegistryValueKind.MultiString)
            txtNetworkPath.Text = ""
        Else
            txtNetworkPath.Text = cboNetworkPath.Text
        End If

    End Sub

#End Region

End Class
