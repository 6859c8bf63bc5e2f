''' <summary>
''' Shows two letter tables on load and, from three text boxes, computes totals that are then
''' reduced by repeated digit summing. One box adds the digits typed directly. One maps the letters
''' A to Z onto 1 to 9 in repeating runs, and one scores each letter by its alphabet position times
''' six. Each calculation writes its steps into its own label, then appends one line per
''' digit-summing pass until a single digit remains. Pressing Enter in a box runs the same handler
''' as its button.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' licznik starts at zero, so the first pass makes it 1, and it wraps from 9 back to 1,
        ' giving A=1 to I=9, J=1 to R=9 and S=1 to Z=8.
        Dim licznik As Byte
        Dim Ascii As Byte
        Dim nn As String = vbNewLine
        Ascii = 1
        Do
            licznik = licznik + 1
            If (licznik > 9) Then
                licznik = 1
            End If
            ListBox1.Items.Add(Chr(Ascii + 64) & "=" & licznik)

            ' Shows each letter's position times six, for example C=3x6=18, the same weights
            ' Button3_Click applies.
            ListBox2.Items.Add(Chr(Ascii + 64) & "=" & Ascii & "x6=" & Ascii * 6)
            Ascii = Ascii + 1
        Loop While (Ascii <= 26)
        label666.Text = "KISSINGER=666" & nn & "VACCINATION=666" & nn & "COMPUTER=666"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim licznik As Byte
        Dim nn As String = vbNewLine
        Dim dozredukcji As String
        Dim suma As String
        Dim suma2 As Integer
        Dim wynikowa As String
        Dim suma3 As Integer
        Dim x As Integer
        Dim y As Integer

        TextBox1.Text = UCase(TextBox1.Text)

        dozredukcji = TextBox1.Text
        ' Empty input leaves redukcja unchanged.
        If Len(dozredukcji) < 1 Then

        Else

            redukcja.Text = dozredukcji & "="

            Do
                suma = ""
                wynikowa = ""
                suma2 = 0
                suma3 = 0
                For x = 1 To Len(dozredukcji)
                    ' Val of a letter, space or sign is 0, so only digit characters add to the
                    ' total.
                    licznik = Val(Mid(dozredukcji, x, 1))
                    suma = suma & licznik & "+"
                    suma2 = suma2 + licznik
                Next
                suma = suma.Substring(0, Len(suma) - 1)
                redukcja.Text = redukcja.Text & suma & "=" & suma2
                ' Str puts a leading space before a non-negative number, and Val of that space is
                ' 0, so the digit sum below is unaffected.
                wynikowa = Str(suma2)

                For y = 1 To Len(wynikowa)
                    licznik = Val(Mid(wynikowa, y, 1))
                    suma3 = suma3 + licznik
                Next

                ' The two totals differ only while suma2 has two or more digits. For example, 1999
                ' gives 1+9+9+9=28, whose digit sum 10 becomes the next input. That pass shows
                ' 1+0=1 and stops, because 1 equals its own digit sum.
                If suma2 <> suma3 Then
                    dozredukcji = suma3
                    redukcja.Text = redukcja.Text & "=" & suma3 & nn
                Else
                    dozredukcji = ""
                End If
            Loop While Len(dozredukcji) > 1

        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim x As Integer
        Dim licznik As Integer
        Dim opis As String = ""
        Dim litera As String
        Dim nn As String = vbNewLine
        Dim suma2 As Integer
        Dim dozredukcji As String
        Dim wynikowa As String
        Dim y As Integer
        Dim suma3 As Integer

        TextBox2.Text = UCase(TextBox2.Text)
        For x = 1 To Len(TextBox2.Text)
            litera = Mid(TextBox2.Text, x, 1)
            ' Characters before A give 0 and are still listed with 0. Codes beyond 91 stay above 9
            ' after subtracting 18 and are dropped by the check below.
            licznik = Asc(litera) - 64
            If licznik < 1 Then licznik = 0
            If licznik > 18 Then licznik = licznik - 18 Else If licznik > 9 Then licznik = licznik - 9
            If licznik < 10 Then
                suma2 = suma2 + licznik
                opis = opis & litera & " =" & Str(licznik) & nn
            End If
        Next
        suma.Text = opis & "----------" & nn & " = " & suma2 & nn


        dozredukcji = CStr(suma2)
        ' A single-digit total needs no reduction. Otherwise the same digit-summing loop as in
        ' Button1_Click appends its passes to suma.
        If Len(dozredukcji) < 2 Then
        Else
            Do
                opis = ""
                wynikowa = ""
                suma2 = 0
                suma3 = 0

                For x = 1 To Len(dozredukcji)
                    licznik = Val(Mid(dozredukcji, x, 1))
                    opis = opis & licznik & "+"
                    suma2 = suma2 + licznik
                Next
                opis = opis.Substring(0, Len(opis) - 1)
                suma.Text = suma.Text & opis & "=" & suma2
                wynikowa = Str(suma2)
                For y = 1 To Len(wynikowa)
                    licznik = Val(Mid(wynikowa, y, 1))
                    suma3 = suma3 + licznik
                Next
                If suma2 <> suma3 Then
                    dozredukcji = suma3
                    suma.Text = suma.Text & "=" & suma3 & nn
                Else
                    dozredukcji = ""
                End If
            Loop While Len(dozredukcji) > 1
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim x As Integer
        Dim licznik As Integer
        Dim suma As String = ""
        Dim litera As String
        Dim nn As String = vbNewLine
        Dim suma2 As Integer
        Dim dozredukcji As String
        Dim wynikowa As String
        Dim y As Integer
        Dim suma3 As Integer

        TextBox3.Text = UCase(TextBox3.Text)
        For x = 1 To Len(TextBox3.Text)
            litera = Mid(TextBox3.Text, x, 1)
            licznik = Asc(litera) - 64
            If licznik < 1 Then licznik = 0
            ' Anything outside A to Z scores 0 but still gets a line. For example, ABC gives
            ' 6+12+18=36, then 3+6=9.
            If licznik > 26 Then licznik = 0
            suma2 = suma2 + (licznik * 6)
            suma = suma & litera & " = " & Str(licznik) & "x6 = " & licznik * 6 & nn
        Next
        suma6.Text = suma & "----------" & nn & "= " & suma2 & nn

        dozredukcji = CStr(suma2)
        If Len(dozredukcji) < 2 Then
        Else
            Do
                suma = ""
                wynikowa = ""
                suma2 = 0
                suma3 = 0

                For x = 1 To Len(dozredukcji)
                    licznik = Val(Mid(dozredukcji, x, 1))
                    suma = suma & licznik & "+"
                    suma2 = suma2 + licznik
                Next
                suma = suma.Substring(0, Len(suma) - 1)
                suma6.Text = suma6.Text & suma & "=" & suma2
                wynikowa = Str(suma2)
                For y = 1 To Len(wynikowa)
                    licznik = Val(Mid(wynikowa, y, 1))
                    suma3 = suma3 + licznik
                Next
                If suma2 <> suma3 Then
                    dozredukcji = suma3
                    suma6.Text = suma6.Text & "=" & suma3 & nn
                Else
                    dozredukcji = ""
                End If
            Loop While Len(dozredukcji) > 1
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Enter reuses the button's handler and passes its KeyPressEventArgs as e, which that
            ' handler never reads.
            Button1_Click(sender, e)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same Enter shortcut for the letter-folding calculation.
            Button2_Click(sender, e)
        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If e.KeyChar = ControlChars.Cr Then
            ' Same Enter shortcut for the times-six calculation.
            Button3_Click(sender, e)
        End If
    End Sub
End Class
