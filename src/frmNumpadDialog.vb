''' <summary>
''' A touch keypad dialog that builds a text entry from button taps and typed keys and hands it back
''' through DialogResult. Each showing clears the entry. Digit and decimal-point buttons append
''' their Tag text. TextChanged clamps numeric values to plus or minus SettingLimit unless
''' IpEntryMode is set. Enter, Cancel and Escape each reset IpEntryMode, so a caller must set it
''' again before every showing that needs it.
''' </summary>
Public Class frmNumpadDialog

    ''' <summary>
    ''' Bound on the absolute value of a numeric entry; with the default, typing 7000 is cut back to
    ''' 6400 after a message.
    ''' </summary>
    Public SettingLimit As Integer = 6400
    ''' <summary>
    ''' Untyped; holds the sender of the latest digit MouseUp so TextChanged can uncheck that button
    ''' when a value is clamped.
    ''' </summary>
    Dim LastKey = imgNumPad1

    'Flags
    Public IpEntryMode As Boolean = False
    ''' <summary>
    ''' Read on each showing to choose between masking with '*' and showing the text plainly.
    ''' </summary>
    Public PasswordMode As Boolean = False

    Private Sub frmNumpadDialog_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Every showing starts clean; on hiding, the entry stays for the caller to read.
        If Not Visible Then Exit Sub
        txtNumPad.Text = ""

        imgPlusMinus.Left = 5
        imgPlusMinus.Top = 207

        imgNumPad0.BackColor = Color.Transparent

        If PasswordMode Then
            txtNumPad.PasswordChar = "*"
        Else
            txtNumPad.PasswordChar = ""
        End If

    End Sub

    Private Sub imgNumPadClear_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadClear.MouseUp

        frmMain.sndKeyClick.Play()
        txtNumPad.Text = ""
    End Sub

    Private Sub imgNumPadEnter_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgNumPadEnter.Click

        frmMain.sndKeyClick.Play()

        imgPlusMinus.Visible = False

        ' Non-empty text is accepted if it is numeric, or if it is the access-code prompt, or if
        ' IP entry is on; anything else, including empty text, returns Cancel.
        If txtNumPad.Text <> "" AndAlso (IsNumeric(txtNumPad.Text) Or lblNumPad.Text = "Enter Access Code" Or IpEntryMode) Then

            'REMOVE BAD SYNTAX
            If lblNumPad.Text <> "Enter Access Code" And IpEntryMode = False Then
                ' Round-trips plain numbers through Decimal so leading zeros drop, e.g. "007"
                ' becomes "7"; access codes and IP text keep their exact characters.
                txtNumPad.Text = CDec(txtNumPad.Text)
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        IpEntryMode = False
        imgNumPadEnter.Checked = False 'BRIRODOR-2800

    End Sub

    Private Sub imgNumPadCancel_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadCancel.MouseUp
        frmMain.sndKeyClick.Play()
        imgPlusMinus.Visible = False
        IpEntryMode = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub imgNumPadBack_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadBack.MouseUp
        If Len(txtNumPad.Text) = 0 Then
            frmMain.sndError.Play()
        Else
            frmMain.sndKeyClick.Play()
            ' Drops the last character, then moves the caret to the end so later typing appends.
            txtNumPad.Text = Strings.Left(txtNumPad.Text, Len(txtNumPad.Text) - 1)
            txtNumPad.SelectionStart = Len(txtNumPad.Text)
        End If

    End Sub

    Private Sub imgNumPad1_Mousedown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPad1.MouseDown, imgNumPad2.MouseDown, imgNumPad3.MouseDown, imgNumPad4.MouseDown, imgNumPad5.MouseDown, imgNumPad6.MouseDown, imgNumPad7.MouseDown, imgNumPad8.MouseDown, imgNumPad9.MouseDown, imgNumPad0.MouseDown
    End Sub

    Private Sub imgNumPad1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPad1.MouseUp, imgNumPad2.MouseUp, imgNumPad3.MouseUp, imgNumPad4.MouseUp, imgNumPad5.MouseUp, imgNumPad6.MouseUp, imgNumPad7.MouseUp, imgNumPad8.MouseUp, imgNumPad9.MouseUp, imgNumPad0.MouseUp
        LastKey = sender
        frmMain.sndKeyClick.Play()
        ' The button's Tag supplies the character appended, so each digit button needs its Tag
        ' set.
        txtNumPad.Text = txtNumPad.Text & CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        txtNumPad.SelectionStart = Len(txtNumPad.Text)
        CType(sender, Resco.Controls.OutlookControls.ImageButton).Checked = False 'BRIRODOR-2800
    End Sub

    Private Sub imgPlusMinus_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgPlusMinus.MouseUp
        frmMain.sndKeyClick.Play()
        If txtNumPad.Text = "" Then
            txtNumPad.Text = 0
        End If
        ' Empty text is first set to 0, then any numeric value has its sign flipped.
        If IsNumeric(txtNumPad.Text) Then txtNumPad.Text = (-CDbl(txtNumPad.Text))
    End Sub

    Private Sub txtNumPad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNumPad.KeyPress

        ' Only digits, backspace and period pass this filter; other characters are blocked here,
        ' though '-', Enter and Escape still act below.
        If e.KeyChar < "0" OrElse e.KeyChar > "9" Then
            If e.KeyChar <> ChrW(8) AndAlso e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If

        'BLOCK PERIOD COMMAND IF IT IS INVISIBLE
        If e.KeyChar = "." And (imgNumPadDp.Visible = False Or (InStr(txtNumPad.Text, ".") > 0 And Not IpEntryMode)) Then
            e.Handled = True
        End If

        If e.KeyChar = "-" Then
            If imgPlusMinus.Visible = True AndAlso IsNumeric(txtNumPad.Text) Then
                ' The typed '-' itself is never inserted; instead the whole value is negated, and
                ' only while the plus/minus button is shown.
                txtNumPad.Text = -CDec(txtNumPad.Text)
            Else
                e.Handled = True
            End If
        End If

        If e.KeyChar = ChrW(13) Then
            ' Enter follows the same accept-or-cancel path as the Enter button.
            Call imgNumPadEnter_click(Me, e)
        End If

        If e.KeyChar = ChrW(27) Then
            imgPlusMinus.Visible = False
            IpEntryMode = False
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If

    End Sub

    Private Sub txtNumPad_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNumPad.TextChanged

        'Exit routine if Textbox is blank
        If txtNumPad.Text = "" Then
            Exit Sub
        End If

        ' IP text such as dotted addresses is never clamped.
        If IpEntryMode Then Exit Sub

        If IsNumeric(txtNumPad.Text) Then

            ' With a limit of 6400, "-7000" gives a message and becomes "-6400"; that assignment
            ' raises this handler again, which stops because the value is now within range.
            If Math.Abs(CDec(txtNumPad.Text)) > SettingLimit Then
                If LastKey IsNot Nothing Then
                    CType(LastKey, Resco.Controls.OutlookControls.ImageButton).Checked = False
                End If
                frmMain.sndError.Play()

                GalveviaMsgbox("Setting Limit is " & SettingLimit, MsgBoxStyle.ApplicationModal, "Value Overrange")
                If CDec(txtNumPad.Text) > 0 Then
                    txtNumPad.Text = SettingLimit
                Else
                    txtNumPad.Text = -SettingLimit
                End If
            End If

            Exit Sub

        End If

    End Sub

    Private Sub imgNumPadDp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles imgNumPadDp.MouseUp

        'Only allow one decimal point
        If InStr(txtNumPad.Text, ".") And (Not IpEntryMode) Then
            frmMain.sndError.Play()
            Exit Sub
        End If

        frmMain.sndKeyClick.Play()
        txtNumPad.Text = txtNumPad.Text & CType(sender, Resco.Controls.OutlookControls.ImageButton).Tag
        txtNumPad.SelectionStart = Len(txtNumPad.Text)

    End Sub

End Class
