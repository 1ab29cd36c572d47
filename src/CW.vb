''' <summary>
''' Converts between a three-digit CHMOD value and a grid of nine checkboxes: read, write and
''' execute for the owner row (R0, W0, E0), the second row (R1, W1, E1) and the third row (R2, W2,
''' E2). toCHMOD_Click adds 4, 2 and 1 for each row's checked boxes and writes the three digits into
''' CHMODbox. toACL_Click checks the box text, splits it into three digits and ticks the matching
''' boxes. The key filter on CHMODbox lets in only digits and Backspace, and sends Enter to toACL
''' and Escape to Reset through PerformClick. The fields are scratch values that each handler
''' overwrites in full before reading them, so the handlers can run in any order.
''' </summary>
Public Class CW
    ''' <summary>
    ''' Holds the checked three-character text in toACL_Click so its digits can be cut out one at a
    ''' time.
    ''' </summary>
    Dim CHMOD As String

    ''' <summary>
    ''' Digits parsed from the text, one per checkbox row: Owners drives R0/W0/E0, Groups drives
    ''' R1/W1/E1 and Everyone drives R2/W2/E2.
    ''' </summary>
    Dim Owners As Integer
    Dim Groups As Integer
    Dim Everyone As Integer

    ''' <summary>
    ''' Weights for the owner row: 4, 2 or 1 when the box is checked, else 0. The Local and Remote
    ''' sets below do the same for rows 1 and 2.
    ''' </summary>
    Dim ReadOwner As Integer
    Dim WriteOwner As Integer
    Dim ExecOwner As Integer

    Dim ReadLocal As Integer
    Dim WriteLocal As Integer
    Dim ExecLocal As Integer

    Dim ReadRemote As Integer
    Dim WriteRemote As Integer
    Dim ExecRemote As Integer

    ''' <summary>
    ''' Each row's sum, from 0 to 7, is stored as text when the Integer is assigned, so &amp; in
    ''' toCHMOD_Click joins the digits instead of adding them.
    ''' </summary>
    Dim WinOwner As String
    Dim WinLocal As String
    Dim WinRemote As String

    ''' <summary>
    ''' Also runs when Escape is pressed in CHMODbox, through Reset.PerformClick in the key filter.
    ''' </summary>
    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click, ResetPageToolStripMenuItem.Click
        R0.Checked = False
        W0.Checked = False
        E0.Checked = False
        R1.Checked = False
        W1.Checked = False
        E1.Checked = False
        R2.Checked = False
        W2.Checked = False
        E2.Checked = False
        CHMODbox.Text = Nothing
        CHMODbox.Focus()
        Beep()
        ClearError()
    End Sub

    ''' <summary>
    ''' For example, owner rwx, second row r-x and third row r-- give 4+2+1, 4+0+1 and 4+0+0, which
    ''' is "754".
    ''' </summary>
    Private Sub toCHMOD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toCHMOD.Click
        'Give the numbers their values from the checkboxes.
        If R0.Checked = True Then
            ReadOwner = 4
        Else
            ReadOwner = 0
        End If
        If W0.Checked = True Then
            WriteOwner = 2
        Else
            WriteOwner = 0
        End If
        If E0.Checked = True Then
            ExecOwner = 1
        Else
            ExecOwner = 0
        End If

        If R1.Checked = True Then
            ReadLocal = 4
        Else
            ReadLocal = 0
        End If
        If W1.Checked = True Then
            WriteLocal = 2
        Else
            WriteLocal = 0
        End If
        If E1.Checked = True Then
            ExecLocal = 1
        Else
            ExecLocal = 0
        End If

        If R2.Checked = True Then
            ReadRemote = 4
        Else
            ReadRemote = 0
        End If
        If W2.Checked = True Then
            WriteRemote = 2
        Else
            WriteRemote = 0
        End If
        If E2.Checked = True Then
            ExecRemote = 1
        Else
            ExecRemote = 0
        End If

        'Numbers have their values, now calculate the numeric value with Plus.
        WinOwner = (ReadOwner + WriteOwner + ExecOwner)
        ' A row's sum is at most 4+2+1 = 7, so each row always gives exactly one digit.
        WinLocal = (ReadLocal + WriteLocal + ExecLocal)
        WinRemote = (ReadRemote + WriteRemote + ExecRemote)

        ' The sums are joined as text, not added. For example, owner 7, local 5 and remote 5 give
        ' "755".
        'Make it one big happy number :).
        CHMODbox.Text = WinOwner & WinLocal & WinRemote
        ' Selecting the result and focusing the box lets the user copy it or type over it at once.
        CHMODbox.SelectAll()
        CHMODbox.Focus()
        ClearError()
    End Sub

    ''' <summary>
    ''' Removes any error that is shown and puts the icon to the left of CHMODbox with 4 pixels of
    ''' padding, ready for the next SetError.
    ''' </summary>
    Private Sub ClearError()
        ErrorProvider.Clear()
        ErrorProvider.SetIconAlignment(CHMODbox, ErrorIconAlignment.MiddleLeft)
        ErrorProvider.SetIconPadding(CHMODbox, 4)
    End Sub

    Private Sub toACL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toACL.Click
        ' Empty or short input, or any character that is not a digit (a paste gets past the key
        ' filter), is rejected here, before any character is read. MaxLength 3 keeps input from
        ' going longer.
        If CHMODbox.TextLength <> 3 Or Not CHMODbox.Text Like "[0-9][0-9][0-9]" Then
            'Enforce three-digit CHMOD values
            ErrorProvider.SetError(CHMODbox, "Please enter a 3-digit number!")
            ' After this the text is still selected by the SelectAll at the end of the handler, so
            ' the user can retype straight away.
            Beep()
        Else
            'Get the entered value
            CHMOD = CHMODbox.Text
            'The first digit is for the owner. The second one for the group. The third one is for everyone else.
            'Here we're creating variables for each one of the CHMOD sections.
            Owners = CInt(Microsoft.VisualBasic.Left(CHMOD, 1))
            ' Mid counts from 1, so positions 2 and 3 are the second and third digits. The first
            ' digit is read with a fully qualified Left because, inside a form, Left on its own
            ' names the form's position property.
            Groups = CInt(Mid(CHMOD, 2, 1))
            Everyone = CInt(Mid(CHMOD, 3, 1))
            'The following code checks to see whether the numbers are equal to or lower than 7.
            If Owners > 7 Or Groups > 7 Or Everyone > 7 And CHMODbox.TextLength = 3 Then
                ErrorProvider.SetError(CHMODbox, "CHMOD values only contain the digits 0-7!")
                Beep()
                CHMODbox.SelectAll()
            Else
                ClearError()
                ' Clearing all nine boxes first means no tick is left over from an earlier
                ' conversion or from a box the user checked by hand.
                R0.Checked = False
                W0.Checked = False
                E0.Checked = False

                R1.Checked = False
                W1.Checked = False
                E1.Checked = False

                R2.Checked = False
                W2.Checked = False
                E2.Checked = False
                'Now that we're set, nothing is checked from last time and over and cycle will follow to check the corresponding boxes on the front end
                If Owners = 0 Then
                    R0.Checked = False
                    W0.Checked = False
                    E0.Checked = False
                Else
                    If Owners = 1 Then
                        R0.Checked = False
                        W0.Checked = False
                        E0.Checked = True
                    End If
                    If Owners = 2 Then
                        R0.Checked = False
                        W0.Checked = True
                        E0.Checked = False
                    End If
                    If Owners = 3 Then
                        R0.Checked = False
                        W0.Checked = True
                        E0.Checked = True
                    End If
                    If Owners = 4 Then
                        R0.Checked = True
                        W0.Checked = False
                        E0.Checked = False
                    End If
                    If Owners = 5 Then
                        R0.Checked = True
                        W0.Checked = False
                        E0.Checked = True
                    End If
                    If Owners = 6 Then
                        R0.Checked = True
                        W0.Checked = True
                        E0.Checked = False
                    End If
                    If Owners = 7 Then
                        R0.Checked = True
                        W0.Checked = True
                        E0.Checked = True
                    End If
                End If
                ' The second and third rows use the same table with separate If blocks. Because
                ' the digit is 0 to 7 here, exactly one block matches.
                If Groups = 0 Then
                    R1.Checked = False
                    W1.Checked = False
                    E1.Checked = False
                End If
                If Groups = 1 Then
                    R1.Checked = False
                    W1.Checked = False
                    E1.Checked = True
                End If
                If Groups = 2 Then
                    R1.Checked = False
                    W1.Checked = True
                    E1.Checked = False
                End If
                If Groups = 3 Then
                    R1.Checked = False
                    W1.Checked = True
                    E1.Checked = True
                End If
                If Groups = 4 Then
                    R1.Checked = True
                    W1.Checked = False
                    E1.Checked = False
                End If
                If Groups = 5 Then
                    R1.Checked = True
                    W1.Checked = False
                    E1.Checked = True
                End If
                If Groups = 6 Then
                    R1.Checked = True
                    W1.Checked = True
                    E1.Checked = False
                End If
                If Groups = 7 Then
                    R1.Checked = True
                    W1.Checked = True
                    E1.Checked = True
                End If
                If Everyone = 0 Then
                    R2.Checked = False
                    W2.Checked = False
                    E2.Checked = False
                End If
                If Everyone = 1 Then
                    R2.Checked = False
                    W2.Checked = False
                    E2.Checked = True
                End If
                If Everyone = 2 Then
                    R2.Checked = False
                    W2.Checked = True
                    E2.Checked = False
                End If
                If Everyone = 3 Then
                    R2.Checked = False
                    W2.Checked = True
                    E2.Checked = True
                End If
                If Everyone = 4 Then
                    R2.Checked = True
                    W2.Checked = False
                    E2.Checked = False
                End If
                If Everyone = 5 Then
                    R2.Checked = True
                    W2.Checked = False
                    E2.Checked = True
                End If
                If Everyone = 6 Then
                    R2.Checked = True
                    W2.Checked = True
                    E2.Checked = False
                End If
                If Everyone = 7 Then
                    R2.Checked = True
                    W2.Checked = True
                    E2.Checked = True
                End If
            End If
        End If
        ' Runs on both the error path and the success path, leaving the whole text selected.
        CHMODbox.SelectAll()
    End Sub

    ''' <summary>
    ''' Char.IsDigit also accepts decimal digits from other Unicode scripts; the Like pattern in
    ''' toACL_Click then rejects them.
    ''' </summary>
    Private Sub CHMODbox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CHMODbox.KeyPress
        Dim key, back, enter, esc As Boolean
        key = Char.IsDigit(e.KeyChar)
        back = e.KeyChar.Equals(Chr(Keys.Back))
        enter = e.KeyChar.Equals(Chr(Keys.Enter))
        esc = e.KeyChar.Equals(Chr(Keys.Escape))
        ' Every other character, including Enter and Escape, is marked handled so it is never
        ' inserted into the box.
        If key = False And back = False Then
            e.Handled = True
        End If
        If enter = True Then
            ' PerformClick runs the same checks as clicking the button, so Enter with fewer than
            ' three digits shows the error.
            toACL.PerformClick()
        End If
        If esc = True Then
            Reset.PerformClick()
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Show opens the About form without blocking, so this form stays usable while it is open.
        About.Show()
    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, without raising the form's closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        ' Opens the support forum page with the system's default handler for web addresses.
        System.Diagnostics.Process.Start("http://support.example/forums/index.php?getforum=4")
    End Sub
End Class
