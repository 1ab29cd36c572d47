''' <summary>
''' Drives the CW form through its own controls. Each test opens a shown form and types into the
''' CHMOD box. It then clicks buttons or menu items, or raises key events, and reads back the nine
''' check boxes through Boxes or the ErrorProvider text. Typed and the Alt+L case reach protected
''' Control methods by reflection, so the same handlers as real keystrokes run.
''' </summary>
Public Class CWTests

    'Opens CW as the program does, shown, so that its buttons can be clicked.
    Private Shared Function ShownCW() As CW
        Dim form As New CW()
        form.Show()
        Return form
    End Function

    'Raises KeyPress on the CHMOD box as a typed key does and tells whether the box keeps the key.
    Private Shared Function Typed(ByVal form As CW, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        ' OnKeyPress is protected, so it is reached by reflection, and calling it on CHMODbox runs
        ' the KeyPress handlers attached to that box.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.CHMODbox, New Object() {e})
        ' A handler that rejects a key sets Handled, so False means the key was dropped.
        Return Not e.Handled
    End Function

    'The nine boxes as "1" and "0": Read, Write, Execute of Owner, then Local, then Internet.
    Private Shared Function Boxes(ByVal form As CW) As String
        Dim result As String = ""
        For Each box As CheckBox In New CheckBox() {form.R0, form.W0, form.E0, form.R1, form.W1, form.E1, form.R2, form.W2, form.E2}
            result &= If(box.Checked, "1", "0")
        Next
        Return result
    End Function

    <Fact>
    Public Sub EnterTurnsAValueIntoTheBoxes()
        Using form As CW = ShownCW()
            form.CHMODbox.Text = "754"
            Typed(form, ChrW(13))
            ' Traced, 754 gives 7 = 111 for Owner, 5 = 101 for Local and 4 = 100 for Internet.
            Assert.Equal("111101100", Boxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub EveryValueSurvivesTheArrowAndConvert()
        Using form As CW = ShownCW()
            For value As Integer = 0 To 511
                ' Octal text padded to three digits, so 8 gives "10" then "010", and 511 gives
                ' "777".
                Dim chmod As String = Convert.ToString(value, 8).PadLeft(3, "0"c)
                form.CHMODbox.Text = chmod
                form.toACL.PerformClick()
                ' Emptying the box makes the assert depend only on what toCHMOD rebuilds from the
                ' boxes.
                form.CHMODbox.Text = ""
                form.toCHMOD.PerformClick()
                Assert.Equal(chmod, form.CHMODbox.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub BadValuesLeaveTheBoxesAndAGoodValueClearsTheError()
        Using form As CW = ShownCW()
            For Each bad As String() In {New String() {"75", "Please enter a 3-digit number!"},
                                         New String() {"abc", "Please enter a 3-digit number!"},
                                         New String() {"758", "CHMOD values only contain the digits 0-7!"}}
                ' Each round first sets the known state 754, so the assert below shows the bad
                ' value changed no box.
                form.CHMODbox.Text = "754"
                form.toACL.PerformClick()
                form.CHMODbox.Text = bad(0)
                form.toACL.PerformClick()
                Assert.Equal(bad(1), form.ErrorProvider.GetError(form.CHMODbox))
                Assert.Equal("111101100", Boxes(form))
            Next
            ' Traced, 640 gives 110, 100 and 000, and the good value must also remove the earlier
            ' error text.
            form.CHMODbox.Text = "640"
            form.toACL.PerformClick()
            Assert.Equal("", form.ErrorProvider.GetError(form.CHMODbox))
            Assert.Equal("110100000", Boxes(form))
        End Using
    End Sub

    <Fact>
    Public Sub ClearButtonAltLEscapeAndResetPageEmptyEverything()
        Using form As CW = ShownCW()
            Dim clears As Action() = {
                Sub() form.Reset.PerformClick(),
                Sub() GetType(Control).GetMethod("ProcessMnemonic", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, New Object() {"l"c}),
                Sub() Typed(form, ChrW(27)),
                Sub() form.ResetPageToolStripMenuItem.PerformClick()}
            For Each clear As Action In clears
                ' 777 checks all nine boxes, so any box left uncleared shows as a 1.
                form.CHMODbox.Text = "777"
                form.toACL.PerformClick()
                clear()
                Assert.Equal("", form.CHMODbox.Text)
                Assert.Equal("000000000", Boxes(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OnlyDigitsAndBackspaceReachTheBox()
        Using form As CW = ShownCW()
            Assert.True(Typed(form, "7"c))
            ' ChrW(8) is Backspace.
            Assert.True(Typed(form, ChrW(8)))
            Assert.False(Typed(form, "a"c))
        End Using
    End Sub

    <Fact>
    Public Sub HelpAboutOpensTheAboutWindow()
        Using form As CW = ShownCW()
            form.AboutToolStripMenuItem.PerformClick()
            ' Single fails the test if the click opened no About window or more than one.
            Dim about As Form = Application.OpenForms.OfType(Of About)().Single()
            Assert.True(about.Visible)
            about.Close()
        End Using
    End Sub
End Class
