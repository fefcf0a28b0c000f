''' <summary>
''' Converts between a 12-bit binary pattern and a decimal number. The pattern is shown as twelve
''' text boxes, each holding "0" or "1", and the decimal number is in TextBox_Dezimal. Each bit
''' button flips only its own box. Button_Dezi adds up the place values of the boxes that hold "1".
''' Button3 reads the decimal box, caps it at 4095, and sets the boxes from the most significant bit
''' down by repeated subtraction. The two fields are only scratch values for those two handlers and
''' are rewritten on every click.
''' </summary>
Public Class Binärrechner
    ''' <summary>
    ''' Running sum for the binary-to-decimal handler; it is set back to zero at the start of each
    ''' calculation.
    ''' </summary>
    Private Dezimalwert As Integer
    ''' <summary>
    ''' Remaining value during decomposition; as a Single it keeps any fraction from Val, so 5.7
    ''' becomes 1.7 after subtracting 4, then 0.7 after subtracting 1, and the boxes end as 101.
    ''' </summary>
    Private Binärwert As Single

    ''' <summary>
    ''' Only the exact text "0" becomes "1"; anything else, including an empty or hand-edited box,
    ''' becomes "0". Every other bit button follows the same rule for its own box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "0" Then
            TextBox1.Text = "1"
        Else
            TextBox1.Text = "0"
        End If

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TextBox2.Text = "0" Then
            TextBox2.Text = "1"
        Else
            TextBox2.Text = "0"
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox4.Text = "0" Then
            TextBox4.Text = "1"
        Else
            TextBox4.Text = "0"
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If TextBox8.Text = "0" Then
            TextBox8.Text = "1"
        Else
            TextBox8.Text = "0"
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If TextBox16.Text = "0" Then
            TextBox16.Text = "1"
        Else
            TextBox16.Text = "0"
        End If
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        If TextBox32.Text = "0" Then
            TextBox32.Text = "1"
        Else
            TextBox32.Text = "0"
        End If
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        If TextBox64.Text = "0" Then
            TextBox64.Text = "1"
        Else
            TextBox64.Text = "0"
        End If
    End Sub


    Private Sub Button128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button128.Click
        If TextBox128.Text = "0" Then
            TextBox128.Text = "1"
        Else
            TextBox128.Text = "0"
        End If
    End Sub


    Private Sub Button256_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button256.Click
        If TextBox256.Text = "0" Then
            TextBox256.Text = "1"
        Else
            TextBox256.Text = "0"
        End If
    End Sub

    Private Sub Button512_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button512.Click
        If TextBox512.Text = "0" Then
            TextBox512.Text = "1"
        Else
            TextBox512.Text = "0"
        End If
    End Sub


    Private Sub Button1024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1024.Click
        If TextBox1024.Text = "0" Then
            TextBox1024.Text = "1"
        Else
            TextBox1024.Text = "0"
        End If
    End Sub

    Private Sub Button2048_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2048.Click
        If TextBox2048.Text = "0" Then
            TextBox2048.Text = "1"
        Else
            TextBox2048.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Only boxes whose text is exactly "1" add their place value, so boxes 1, 4 and 8 set give 1 +
    ''' 4 + 8 = 13; empty or other text counts as 0.
    ''' </summary>
    Private Sub Button_Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Dezi.Click

        ' The field keeps its value between clicks, so without this reset each click would add
        ' onto the previous result.
        Dezimalwert = 0

        If TextBox1.Text = "1" Then
            Dezimalwert = Dezimalwert + 1
        End If
        If TextBox2.Text = "1" Then
            Dezimalwert = Dezimalwert + 2
        End If
        If TextBox4.Text = "1" Then
            Dezimalwert = Dezimalwert + 4
        End If
        If TextBox8.Text = "1" Then
            Dezimalwert = Dezimalwert + 8
        End If
        If TextBox16.Text = "1" Then
            Dezimalwert = Dezimalwert + 16
        End If
        If TextBox32.Text = "1" Then
            Dezimalwert = Dezimalwert + 32
        End If
        If TextBox64.Text = "1" Then
            Dezimalwert = Dezimalwert + 64
        End If
        If TextBox128.Text = "1" Then
            Dezimalwert = Dezimalwert + 128
        End If
        If TextBox256.Text = "1" Then
            Dezimalwert = Dezimalwert + 256
        End If
        If TextBox512.Text = "1" Then
            Dezimalwert = Dezimalwert + 512
        End If
        If TextBox1024.Text = "1" Then
            Dezimalwert = Dezimalwert + 1024
        End If
        If TextBox2048.Text = "1" Then
            Dezimalwert = Dezimalwert + 2048
        End If

        ' Relies on implicit Integer-to-String conversion; the largest possible result is 4095,
        ' with all twelve boxes set.
        TextBox_Dezimal.Text = Dezimalwert

    End Sub

    ''' <summary>
    ''' Clicking the decimal box empties it so a new number can be typed without deleting the old
    ''' one first.
    ''' </summary>
    Private Sub TextBox_Dezimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Dezimal.Click
        TextBox_Dezimal.Text = ""
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Val reads the leading numeric part of the text, so "300abc" gives 300 and text with no
        ' leading number gives 0; a negative result fails every test below and clears all boxes.
        Binärwert = Val(TextBox_Dezimal.Text)

        ' 4095 is the sum of all twelve place values. The capped value is written back so the box
        ' shows the number the bits actually represent.
        If Binärwert > 4095 Then
            Binärwert = 4095
            TextBox_Dezimal.Text = "4095"

        End If

        ' Greedy decomposition from the highest place down. For 300: 2048, 1024 and 512 are
        ' skipped; 256 leaves 44; 128 and 64 are skipped; 32 leaves 12; 16 is skipped; 8 leaves 4;
        ' 4 leaves 0.
        If Binärwert >= 2048 Then
            Binärwert = Binärwert - 2048
            TextBox2048.Text = "1"
        Else
            TextBox2048.Text = "0"
        End If
        If Binärwert >= 1024 Then
            Binärwert = Binärwert - 1024
            TextBox1024.Text = "1"
        Else
            TextBox1024.Text = "0"
        End If
        If Binärwert >= 512 Then
            Binärwert = Binärwert - 512
            TextBox512.Text = "1"
        Else
            TextBox512.Text = "0"
        End If
        If Binärwert >= 256 Then
            Binärwert = Binärwert - 256
            TextBox256.Text = "1"
        Else
            TextBox256.Text = "0"
        End If
        If Binärwert >= 128 Then
            Binärwert = Binärwert - 128
            TextBox128.Text = "1"
        Else
            TextBox128.Text = "0"
        End If
        If Binärwert >= 64 Then
            Binärwert = Binärwert - 64
            TextBox64.Text = "1"
        Else
            TextBox64.Text = "0"
        End If
        If Binärwert >= 32 Then
            Binärwert = Binärwert - 32
            TextBox32.Text = "1"
        Else
            TextBox32.Text = "0"
        End If
        If Binärwert >= 16 Then
            Binärwert = Binärwert - 16
            TextBox16.Text = "1"
        Else
            TextBox16.Text = "0"
        End If
        If Binärwert >= 8 Then
            Binärwert = Binärwert - 8
            TextBox8.Text = "1"
        Else
            TextBox8.Text = "0"
        End If

        If Binärwert >= 4 Then
            Binärwert = Binärwert - 4
            TextBox4.Text = "1"
        Else
            TextBox4.Text = "0"
        End If
        If Binärwert >= 2 Then
            Binärwert = Binärwert - 2
            TextBox2.Text = "1"
        Else
            TextBox2.Text = "0"
        End If

        ' After this step the remainder is below 1, so any fractional part of the typed number has
        ' no effect on the boxes.
        If Binärwert >= 1 Then
            Binärwert = Binärwert - 1
            TextBox1.Text = "1"
        Else
            TextBox1.Text = "0"
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
