''' <summary>
''' Drives Form1 as the program builds it: shown, so that Form1_Load runs, and clicked with
''' PerformClick.
''' </summary>
Public Class Form1Tests

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Lines(ParamArray parts() As String) As String
        Return String.Join(vbNewLine, parts)
    End Function

    <Fact>
    Public Sub StartOpensForm1WithBothLetterTablesAndThe666Note()
        Dim app As New Global.MI6.My.MyApplication()
        ' OnCreateMainForm and MainForm are non-public members of MyApplication, so reflection
        ' builds the main form the same way application startup does, without starting a message
        ' loop.
        GetType(Global.MI6.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim mainForm As Form1 = GetType(Global.MI6.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        mainForm.Show()
        Using form = mainForm
            ' Spot checks at indices 0, 8, 9, 17, 18 and 25 (A, I, J, R, S, Z) show the values
            ' climbing to 9 and then restarting at 1 for J and for S; Z is 8.
            Assert.Equal(26, form.ListBox1.Items.Count)
            Assert.Equal({"A=1", "I=9", "J=1", "R=9", "S=1", "Z=8"},
                         {form.ListBox1.Items(0), form.ListBox1.Items(8), form.ListBox1.Items(9),
                          form.ListBox1.Items(17), form.ListBox1.Items(18), form.ListBox1.Items(25)})
            Assert.Equal(26, form.ListBox2.Items.Count)
            ' ListBox2 pairs each letter's alphabet position with six times that position, so Z
            ' shows 26x6=156.
            Assert.Equal("A=1x6=6", form.ListBox2.Items(0))
            Assert.Equal("Z=26x6=156", form.ListBox2.Items(25))
            Assert.Equal(Lines("KISSINGER=666", "VACCINATION=666", "COMPUTER=666"), form.label666.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RedukujReducesToOneDigitAndEmptyInputKeepsTheLastResult()
        Using form = ShownForm()
            form.TextBox1.Text = "9875"
            form.Button1.PerformClick()
            ' 9+8+7+5 gives 29, and 2+9 gives 11, which is still two digits, so a second line
            ' reduces it again with 1+1=2.
            Dim expected = Lines("9875=9+8+7+5=29=11", "1+1=2")
            Assert.Equal(expected, form.redukcja.Text)

            ' Clicking with an empty box leaves redukcja as it was instead of clearing it.
            form.TextBox1.Text = ""
            form.Button1.PerformClick()
            Assert.Equal(expected, form.redukcja.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RedukujCountsNonDigitsAsZero()
        Using form = ShownForm()
            form.TextBox1.Text = "7 x8"
            form.Button1.PerformClick()
            ' The echoed input is upper-cased, and the space and the X each add 0. The 15 reaches
            ' one digit in a single step, so only one line appears, with a trailing line break.
            Assert.Equal("7 X8=7+0+0+8=15=6" & vbNewLine, form.redukcja.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FirstPrzeliczSumsByTheMI6CipherAndReduces()
        Using form = ShownForm()
            form.TextBox2.Text = "kissinger"
            form.Button2.PerformClick()
            ' Clicking upper-cases TextBox2 in place before the sum is written.
            Assert.Equal("KISSINGER", form.TextBox2.Text)
            ' The nine letter values total 48, and 4+8=12=3 reduces it.
            Assert.Equal(Lines("K = 2", "I = 9", "S = 1", "S = 1", "I = 9", "N = 5", "G = 7", "E = 5", "R = 9",
                               "----------", " = 48", "4+8=12=3", ""), form.suma.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FirstPrzeliczListsSignsAsZeroLeavesOutValuesOfTenAndUpAndKeepsOneDigitTotals()
        Using form = ShownForm()
            form.TextBox2.Text = "A \"
            form.Button2.PerformClick()
            ' The space is listed as 0 and the backslash gets no line at all. A total of 1 is
            ' already one digit, so no reduction line follows the sum.
            Assert.Equal(Lines("A = 1", "  = 0", "----------", " = 1", ""), form.suma.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SecondPrzeliczSumsByMultiplesOfSixAndReduces()
        Using form = ShownForm()
            form.TextBox3.Text = "kissinger"
            form.Button3.PerformClick()
            ' Each letter's alphabet position is multiplied by six, for example K is 11 and
            ' 11x6=66. The nine products total 666, which reduces as 6+6+6=18=9.
            Assert.Equal(Lines("K =  11x6 = 66", "I =  9x6 = 54", "S =  19x6 = 114", "S =  19x6 = 114",
                               "I =  9x6 = 54", "N =  14x6 = 84", "G =  7x6 = 42", "E =  5x6 = 30",
                               "R =  18x6 = 108", "----------", "= 666", "6+6+6=18=9", ""), form.suma6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SecondPrzeliczCountsCharactersOutsideTheAlphabetAsZeroAndKeepsOneDigitTotals()
        Using form = ShownForm()
            form.TextBox3.Text = "A ["
            form.Button3.PerformClick()
            ' The space and the [ fall outside A to Z, so each is listed as 0x6 = 0.
            Assert.Equal(Lines("A =  1x6 = 6", "  =  0x6 = 0", "[ =  0x6 = 0", "----------", "= 6", ""),
                         form.suma6.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnterInEachInputBoxRunsItsButton()
        Using form = ShownForm()
            ' OnKeyPress is protected on Control, so it is invoked by reflection to raise KeyPress
            ' on each text box.
            Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each pair In {({form.TextBox1, form.redukcja}), ({form.TextBox2, form.suma}), ({form.TextBox3, form.suma6})}
                pair(0).Text = "5"
                onKeyPress.Invoke(pair(0), {New KeyPressEventArgs("x"c)})
                ' A key other than Enter leaves the output empty.
                Assert.Equal("", pair(1).Text)
                ' A carriage return runs the matching button, which fills its output.
                onKeyPress.Invoke(pair(0), {New KeyPressEventArgs(ControlChars.Cr)})
                Assert.NotEqual("", pair(1).Text)
            Next
        End Using
    End Sub
End Class
