Partial Public Class Form_AHP

    Private Sub txtFeature1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature1.LostFocus
        'Called when the name of Feature 1 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 1
        strF(1) = txtFeature1.Text
        Call VisibleLabelBoxesFeature1()
    End Sub

    Private Sub txtFeature2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature2.LostFocus
        'Called when the name of Feature 2 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 2
        strF(2) = txtFeature2.Text
        Call VisibleLabelBoxesFeature2()
    End Sub

    Private Sub txtFeature3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature3.LostFocus
        'Called when the name of Feature 3 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 3
        strF(3) = txtFeature3.Text
        Call VisibleLabelBoxesFeature3()
    End Sub

    Private Sub txtFeature4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature4.LostFocus
        'Called when the name of Feature 4 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 4
        strF(4) = txtFeature4.Text
        Call VisibleLabelBoxesFeature4()
    End Sub

    Private Sub txtFeature5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature5.LostFocus
        'Called when the name of Feature 5 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 5
        strF(5) = txtFeature5.Text
        Call VisibleLabelBoxesFeature5()
    End Sub

    Private Sub txtFeature6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature6.LostFocus
        'Called when the name of Feature 6 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 6
        strF(6) = txtFeature6.Text
        Call VisibleLabelBoxesFeature6()
    End Sub

    Private Sub txtFeature7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature7.LostFocus
        'Called when the name of Feature 7 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 7
        strF(7) = txtFeature7.Text
        Call VisibleLabelBoxesFeature7()
    End Sub

    Private Sub txtFeature8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature8.LostFocus
        'Called when the name of Feature 8 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 8
        strF(8) = txtFeature8.Text
        Call VisibleLabelBoxesFeature8()
    End Sub

    Private Sub txtFeature9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature9.LostFocus
        'Called when the name of Feature 9 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 9
        strF(9) = txtFeature9.Text
        Call VisibleLabelBoxesFeature9()
    End Sub

    Private Sub txtFeature10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFeature10.LostFocus
        'Called when the name of Feature 10 is changed
        'Purpose is to store the name and show or hide the part of the matrix for Feature 10
        strF(10) = txtFeature10.Text
        Call VisibleLabelBoxesFeature10()
    End Sub

    ''' <summary>
    ''' Shows the column of a named feature and hides it for a blank name. Hiding keeps the entered
    ''' weights, so they come back when the name is entered again.
    ''' </summary>
    Public Sub VisibleLabelBoxesFeature1()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 1
        lblFeat1.Text = strF(1)
        lbldiag1.Visible = (strF(1) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature2()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 2
        lblFeat2.Text = strF(2)
        lbldiag2.Visible = (strF(2) <> "")
        txtW1_2.Visible = (strF(2) <> "")
        lblW2_1.Visible = (strF(2) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature3()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 3
        lblFeat3.Text = strF(3)
        lbldiag3.Visible = (strF(3) <> "")
        txtW1_3.Visible = (strF(3) <> "")
        txtW2_3.Visible = (strF(3) <> "")
        lblW3_1.Visible = (strF(3) <> "")
        lblW3_2.Visible = (strF(3) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature4()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 4
        lblFeat4.Text = strF(4)
        lbldiag4.Visible = (strF(4) <> "")
        txtW1_4.Visible = (strF(4) <> "")
        txtW2_4.Visible = (strF(4) <> "")
        txtW3_4.Visible = (strF(4) <> "")
        lblW4_1.Visible = (strF(4) <> "")
        lblW4_2.Visible = (strF(4) <> "")
        lblW4_3.Visible = (strF(4) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature5()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 5
        lblFeat5.Text = strF(5)
        lbldiag5.Visible = (strF(5) <> "")
        txtW1_5.Visible = (strF(5) <> "")
        txtW2_5.Visible = (strF(5) <> "")
        txtW3_5.Visible = (strF(5) <> "")
        txtW4_5.Visible = (strF(5) <> "")
        lblW5_1.Visible = (strF(5) <> "")
        lblW5_2.Visible = (strF(5) <> "")
        lblW5_3.Visible = (strF(5) <> "")
        lblW5_4.Visible = (strF(5) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature6()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 6
        lblFeat6.Text = strF(6)
        lbldiag6.Visible = (strF(6) <> "")
        txtW1_6.Visible = (strF(6) <> "")
        txtW2_6.Visible = (strF(6) <> "")
        txtW3_6.Visible = (strF(6) <> "")
        txtW4_6.Visible = (strF(6) <> "")
        txtW5_6.Visible = (strF(6) <> "")
        lblW6_1.Visible = (strF(6) <> "")
        lblW6_2.Visible = (strF(6) <> "")
        lblW6_3.Visible = (strF(6) <> "")
        lblW6_4.Visible = (strF(6) <> "")
        lblW6_5.Visible = (strF(6) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature7()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 7
        lblFeat7.Text = strF(7)
        lbldiag7.Visible = (strF(7) <> "")
        txtW1_7.Visible = (strF(7) <> "")
        txtW2_7.Visible = (strF(7) <> "")
        txtW3_7.Visible = (strF(7) <> "")
        txtW4_7.Visible = (strF(7) <> "")
        txtW5_7.Visible = (strF(7) <> "")
        txtW6_7.Visible = (strF(7) <> "")
        lblW7_1.Visible = (strF(7) <> "")
        lblW7_2.Visible = (strF(7) <> "")
        lblW7_3.Visible = (strF(7) <> "")
        lblW7_4.Visible = (strF(7) <> "")
        lblW7_5.Visible = (strF(7) <> "")
        lblW7_6.Visible = (strF(7) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature8()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 8
        lblFeat8.Text = strF(8)
        lbldiag8.Visible = (strF(8) <> "")
        txtW1_8.Visible = (strF(8) <> "")
        txtW2_8.Visible = (strF(8) <> "")
        txtW3_8.Visible = (strF(8) <> "")
        txtW4_8.Visible = (strF(8) <> "")
        txtW5_8.Visible = (strF(8) <> "")
        txtW6_8.Visible = (strF(8) <> "")
        txtW7_8.Visible = (strF(8) <> "")
        lblW8_1.Visible = (strF(8) <> "")
        lblW8_2.Visible = (strF(8) <> "")
        lblW8_3.Visible = (strF(8) <> "")
        lblW8_4.Visible = (strF(8) <> "")
        lblW8_5.Visible = (strF(8) <> "")
        lblW8_6.Visible = (strF(8) <> "")
        lblW8_7.Visible = (strF(8) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature9()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 9
        lblFeat9.Text = strF(9)
        lbldiag9.Visible = (strF(9) <> "")
        txtW1_9.Visible = (strF(9) <> "")
        txtW2_9.Visible = (strF(9) <> "")
        txtW3_9.Visible = (strF(9) <> "")
        txtW4_9.Visible = (strF(9) <> "")
        txtW5_9.Visible = (strF(9) <> "")
        txtW6_9.Visible = (strF(9) <> "")
        txtW7_9.Visible = (strF(9) <> "")
        txtW8_9.Visible = (strF(9) <> "")
        lblW9_1.Visible = (strF(9) <> "")
        lblW9_2.Visible = (strF(9) <> "")
        lblW9_3.Visible = (strF(9) <> "")
        lblW9_4.Visible = (strF(9) <> "")
        lblW9_5.Visible = (strF(9) <> "")
        lblW9_6.Visible = (strF(9) <> "")
        lblW9_7.Visible = (strF(9) <> "")
        lblW9_8.Visible = (strF(9) <> "")
    End Sub

    Public Sub VisibleLabelBoxesFeature10()
        'Shows the column head, the diagonal, the weight boxes and the reciprocal labels of Feature 10
        lblFeat10.Text = strF(10)
        lbldiag10.Visible = (strF(10) <> "")
        txtW1_10.Visible = (strF(10) <> "")
        txtW2_10.Visible = (strF(10) <> "")
        txtW3_10.Visible = (strF(10) <> "")
        txtW4_10.Visible = (strF(10) <> "")
        txtW5_10.Visible = (strF(10) <> "")
        txtW6_10.Visible = (strF(10) <> "")
        txtW7_10.Visible = (strF(10) <> "")
        txtW8_10.Visible = (strF(10) <> "")
        txtW9_10.Visible = (strF(10) <> "")
        lblW10_1.Visible = (strF(10) <> "")
        lblW10_2.Visible = (strF(10) <> "")
        lblW10_3.Visible = (strF(10) <> "")
        lblW10_4.Visible = (strF(10) <> "")
        lblW10_5.Visible = (strF(10) <> "")
        lblW10_6.Visible = (strF(10) <> "")
        lblW10_7.Visible = (strF(10) <> "")
        lblW10_8.Visible = (strF(10) <> "")
        lblW10_9.Visible = (strF(10) <> "")
    End Sub

    Private Sub txtW1_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_2.LostFocus
        'Called when the comparison value of Feature 1 against Feature 2 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_2.Text)) OrElse CSng(txtW1_2.Text) = 0 Then txtW1_2.Text = ""
        If Not (txtW1_2.Text = "") Then
            sngW(1, 2) = txtW1_2.Text
            sngW(2, 1) = 1 / sngW(1, 2)
            lblW2_1.Text = Format(sngW(2, 1), "###0.00##")
        Else
            lblW2_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_3.LostFocus
        'Called when the comparison value of Feature 1 against Feature 3 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_3.Text)) OrElse CSng(txtW1_3.Text) = 0 Then txtW1_3.Text = ""
        If Not (txtW1_3.Text = "") Then
            sngW(1, 3) = txtW1_3.Text
            sngW(3, 1) = 1 / sngW(1, 3)
            lblW3_1.Text = Format(sngW(3, 1), "###0.00##")
        Else
            lblW3_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_4.LostFocus
        'Called when the comparison value of Feature 1 against Feature 4 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_4.Text)) OrElse CSng(txtW1_4.Text) = 0 Then txtW1_4.Text = ""
        If Not (txtW1_4.Text = "") Then
            sngW(1, 4) = txtW1_4.Text
            sngW(4, 1) = 1 / sngW(1, 4)
            lblW4_1.Text = Format(sngW(4, 1), "###0.00##")
        Else
            lblW4_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_5.LostFocus
        'Called when the comparison value of Feature 1 against Feature 5 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_5.Text)) OrElse CSng(txtW1_5.Text) = 0 Then txtW1_5.Text = ""
        If Not (txtW1_5.Text = "") Then
            sngW(1, 5) = txtW1_5.Text
            sngW(5, 1) = 1 / sngW(1, 5)
            lblW5_1.Text = Format(sngW(5, 1), "###0.00##")
        Else
            lblW5_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_6.LostFocus
        'Called when the comparison value of Feature 1 against Feature 6 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_6.Text)) OrElse CSng(txtW1_6.Text) = 0 Then txtW1_6.Text = ""
        If Not (txtW1_6.Text = "") Then
            sngW(1, 6) = txtW1_6.Text
            sngW(6, 1) = 1 / sngW(1, 6)
            lblW6_1.Text = Format(sngW(6, 1), "###0.00##")
        Else
            lblW6_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_7.LostFocus
        'Called when the comparison value of Feature 1 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_7.Text)) OrElse CSng(txtW1_7.Text) = 0 Then txtW1_7.Text = ""
        If Not (txtW1_7.Text = "") Then
            sngW(1, 7) = txtW1_7.Text
            sngW(7, 1) = 1 / sngW(1, 7)
            lblW7_1.Text = Format(sngW(7, 1), "###0.00##")
        Else
            lblW7_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_8.LostFocus
        'Called when the comparison value of Feature 1 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_8.Text)) OrElse CSng(txtW1_8.Text) = 0 Then txtW1_8.Text = ""
        If Not (txtW1_8.Text = "") Then
            sngW(1, 8) = txtW1_8.Text
            sngW(8, 1) = 1 / sngW(1, 8)
            lblW8_1.Text = Format(sngW(8, 1), "###0.00##")
        Else
            lblW8_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_9.LostFocus
        'Called when the comparison value of Feature 1 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_9.Text)) OrElse CSng(txtW1_9.Text) = 0 Then txtW1_9.Text = ""
        If Not (txtW1_9.Text = "") Then
            sngW(1, 9) = txtW1_9.Text
            sngW(9, 1) = 1 / sngW(1, 9)
            lblW9_1.Text = Format(sngW(9, 1), "###0.00##")
        Else
            lblW9_1.Text = ""
        End If
    End Sub

    Private Sub txtW1_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW1_10.LostFocus
        'Called when the comparison value of Feature 1 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW1_10.Text)) OrElse CSng(txtW1_10.Text) = 0 Then txtW1_10.Text = ""
        If Not (txtW1_10.Text = "") Then
            sngW(1, 10) = txtW1_10.Text
            sngW(10, 1) = 1 / sngW(1, 10)
            lblW10_1.Text = Format(sngW(10, 1), "###0.00##")
        Else
            lblW10_1.Text = ""
        End If
    End Sub

    Private Sub txtW2_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_3.LostFocus
        'Called when the comparison value of Feature 2 against Feature 3 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_3.Text)) OrElse CSng(txtW2_3.Text) = 0 Then txtW2_3.Text = ""
        If Not (txtW2_3.Text = "") Then
            sngW(2, 3) = txtW2_3.Text
            sngW(3, 2) = 1 / sngW(2, 3)
            lblW3_2.Text = Format(sngW(3, 2), "###0.00##")
        Else
            lblW3_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_4.LostFocus
        'Called when the comparison value of Feature 2 against Feature 4 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_4.Text)) OrElse CSng(txtW2_4.Text) = 0 Then txtW2_4.Text = ""
        If Not (txtW2_4.Text = "") Then
            sngW(2, 4) = txtW2_4.Text
            sngW(4, 2) = 1 / sngW(2, 4)
            lblW4_2.Text = Format(sngW(4, 2), "###0.00##")
        Else
            lblW4_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_5.LostFocus
        'Called when the comparison value of Feature 2 against Feature 5 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_5.Text)) OrElse CSng(txtW2_5.Text) = 0 Then txtW2_5.Text = ""
        If Not (txtW2_5.Text = "") Then
            sngW(2, 5) = txtW2_5.Text
            sngW(5, 2) = 1 / sngW(2, 5)
            lblW5_2.Text = Format(sngW(5, 2), "###0.00##")
        Else
            lblW5_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_6.LostFocus
        'Called when the comparison value of Feature 2 against Feature 6 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_6.Text)) OrElse CSng(txtW2_6.Text) = 0 Then txtW2_6.Text = ""
        If Not (txtW2_6.Text = "") Then
            sngW(2, 6) = txtW2_6.Text
            sngW(6, 2) = 1 / sngW(2, 6)
            lblW6_2.Text = Format(sngW(6, 2), "###0.00##")
        Else
            lblW6_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_7.LostFocus
        'Called when the comparison value of Feature 2 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_7.Text)) OrElse CSng(txtW2_7.Text) = 0 Then txtW2_7.Text = ""
        If Not (txtW2_7.Text = "") Then
            sngW(2, 7) = txtW2_7.Text
            sngW(7, 2) = 1 / sngW(2, 7)
            lblW7_2.Text = Format(sngW(7, 2), "###0.00##")
        Else
            lblW7_2.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs only when focus leaves the box, so a typed value is not stored until then. Entering 4
    ''' here stores 4 at (2, 8) and 0.25 at (8, 2). Every txtW handler below does the same for its
    ''' own pair.
    ''' </summary>
    Private Sub txtW2_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_8.LostFocus
        'Called when the comparison value of Feature 2 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_8.Text)) OrElse CSng(txtW2_8.Text) = 0 Then txtW2_8.Text = ""
        ' An emptied box only blanks the reciprocal label. sngW(2, 8) and sngW(8, 2) keep whatever
        ' they held before, and the same holds in every handler below.
        If Not (txtW2_8.Text = "") Then
            ' This implicit String-to-Single conversion uses the current culture's number format
            ' and keeps about seven significant digits.
            sngW(2, 8) = txtW2_8.Text
            ' 0 has no reciprocal, so the check above empties its box as it does text. Negative
            ' values pass and get a negative reciprocal.
            sngW(8, 2) = 1 / sngW(2, 8)
            ' Shows two to four decimals. For example, 1/4 shows as 0.25, 1/8 as 0.125 and 1/3 as
            ' 0.3333.
            lblW8_2.Text = Format(sngW(8, 2), "###0.00##")
        Else
            lblW8_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_9.LostFocus
        'Called when the comparison value of Feature 2 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_9.Text)) OrElse CSng(txtW2_9.Text) = 0 Then txtW2_9.Text = ""
        If Not (txtW2_9.Text = "") Then
            sngW(2, 9) = txtW2_9.Text
            sngW(9, 2) = 1 / sngW(2, 9)
            lblW9_2.Text = Format(sngW(9, 2), "###0.00##")
        Else
            lblW9_2.Text = ""
        End If
    End Sub

    Private Sub txtW2_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW2_10.LostFocus
        'Called when the comparison value of Feature 2 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW2_10.Text)) OrElse CSng(txtW2_10.Text) = 0 Then txtW2_10.Text = ""
        If Not (txtW2_10.Text = "") Then
            sngW(2, 10) = txtW2_10.Text
            sngW(10, 2) = 1 / sngW(2, 10)
            lblW10_2.Text = Format(sngW(10, 2), "###0.00##")
        Else
            lblW10_2.Text = ""
        End If
    End Sub

    Private Sub txtW3_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_4.LostFocus
        'Called when the comparison value of Feature 3 against Feature 4 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_4.Text)) OrElse CSng(txtW3_4.Text) = 0 Then txtW3_4.Text = ""
        If Not (txtW3_4.Text = "") Then
            sngW(3, 4) = txtW3_4.Text
            sngW(4, 3) = 1 / sngW(3, 4)
            lblW4_3.Text = Format(sngW(4, 3), "###0.00##")
        Else
            lblW4_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_5.LostFocus
        'Called when the comparison value of Feature 3 against Feature 5 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_5.Text)) OrElse CSng(txtW3_5.Text) = 0 Then txtW3_5.Text = ""
        If Not (txtW3_5.Text = "") Then
            sngW(3, 5) = txtW3_5.Text
            sngW(5, 3) = 1 / sngW(3, 5)
            lblW5_3.Text = Format(sngW(5, 3), "###0.00##")
        Else
            lblW5_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_6.LostFocus
        'Called when the comparison value of Feature 3 against Feature 6 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_6.Text)) OrElse CSng(txtW3_6.Text) = 0 Then txtW3_6.Text = ""
        If Not (txtW3_6.Text = "") Then
            sngW(3, 6) = txtW3_6.Text
            sngW(6, 3) = 1 / sngW(3, 6)
            lblW6_3.Text = Format(sngW(6, 3), "###0.00##")
        Else
            lblW6_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_7.LostFocus
        'Called when the comparison value of Feature 3 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_7.Text)) OrElse CSng(txtW3_7.Text) = 0 Then txtW3_7.Text = ""
        If Not (txtW3_7.Text = "") Then
            sngW(3, 7) = txtW3_7.Text
            sngW(7, 3) = 1 / sngW(3, 7)
            lblW7_3.Text = Format(sngW(7, 3), "###0.00##")
        Else
            lblW7_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_8.LostFocus
        'Called when the comparison value of Feature 3 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_8.Text)) OrElse CSng(txtW3_8.Text) = 0 Then txtW3_8.Text = ""
        If Not (txtW3_8.Text = "") Then
            sngW(3, 8) = txtW3_8.Text
            sngW(8, 3) = 1 / sngW(3, 8)
            lblW8_3.Text = Format(sngW(8, 3), "###0.00##")
        Else
            lblW8_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_9.LostFocus
        'Called when the comparison value of Feature 3 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_9.Text)) OrElse CSng(txtW3_9.Text) = 0 Then txtW3_9.Text = ""
        If Not (txtW3_9.Text = "") Then
            sngW(3, 9) = txtW3_9.Text
            sngW(9, 3) = 1 / sngW(3, 9)
            lblW9_3.Text = Format(sngW(9, 3), "###0.00##")
        Else
            lblW9_3.Text = ""
        End If
    End Sub

    Private Sub txtW3_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW3_10.LostFocus
        'Called when the comparison value of Feature 3 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW3_10.Text)) OrElse CSng(txtW3_10.Text) = 0 Then txtW3_10.Text = ""
        If Not (txtW3_10.Text = "") Then
            sngW(3, 10) = txtW3_10.Text
            sngW(10, 3) = 1 / sngW(3, 10)
            lblW10_3.Text = Format(sngW(10, 3), "###0.00##")
        Else
            lblW10_3.Text = ""
        End If
    End Sub

    Private Sub txtW4_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_5.LostFocus
        'Called when the comparison value of Feature 4 against Feature 5 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_5.Text)) OrElse CSng(txtW4_5.Text) = 0 Then txtW4_5.Text = ""
        If Not (txtW4_5.Text = "") Then
            sngW(4, 5) = txtW4_5.Text
            sngW(5, 4) = 1 / sngW(4, 5)
            lblW5_4.Text = Format(sngW(5, 4), "###0.00##")
        Else
            lblW5_4.Text = ""
        End If
    End Sub

    Private Sub txtW4_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_6.LostFocus
        'Called when the comparison value of Feature 4 against Feature 6 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_6.Text)) OrElse CSng(txtW4_6.Text) = 0 Then txtW4_6.Text = ""
        If Not (txtW4_6.Text = "") Then
            sngW(4, 6) = txtW4_6.Text
            sngW(6, 4) = 1 / sngW(4, 6)
            lblW6_4.Text = Format(sngW(6, 4), "###0.00##")
        Else
            lblW6_4.Text = ""
        End If
    End Sub

    Private Sub txtW4_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_7.LostFocus
        'Called when the comparison value of Feature 4 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_7.Text)) OrElse CSng(txtW4_7.Text) = 0 Then txtW4_7.Text = ""
        If Not (txtW4_7.Text = "") Then
            sngW(4, 7) = txtW4_7.Text
            sngW(7, 4) = 1 / sngW(4, 7)
            lblW7_4.Text = Format(sngW(7, 4), "###0.00##")
        Else
            lblW7_4.Text = ""
        End If
    End Sub

    Private Sub txtW4_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_8.LostFocus
        'Called when the comparison value of Feature 4 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_8.Text)) OrElse CSng(txtW4_8.Text) = 0 Then txtW4_8.Text = ""
        If Not (txtW4_8.Text = "") Then
            sngW(4, 8) = txtW4_8.Text
            sngW(8, 4) = 1 / sngW(4, 8)
            lblW8_4.Text = Format(sngW(8, 4), "###0.00##")
        Else
            lblW8_4.Text = ""
        End If
    End Sub

    Private Sub txtW4_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_9.LostFocus
        'Called when the comparison value of Feature 4 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_9.Text)) OrElse CSng(txtW4_9.Text) = 0 Then txtW4_9.Text = ""
        If Not (txtW4_9.Text = "") Then
            sngW(4, 9) = txtW4_9.Text
            sngW(9, 4) = 1 / sngW(4, 9)
            lblW9_4.Text = Format(sngW(9, 4), "###0.00##")
        Else
            lblW9_4.Text = ""
        End If
    End Sub

    Private Sub txtW4_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW4_10.LostFocus
        'Called when the comparison value of Feature 4 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW4_10.Text)) OrElse CSng(txtW4_10.Text) = 0 Then txtW4_10.Text = ""
        If Not (txtW4_10.Text = "") Then
            sngW(4, 10) = txtW4_10.Text
            sngW(10, 4) = 1 / sngW(4, 10)
            lblW10_4.Text = Format(sngW(10, 4), "###0.00##")
        Else
            lblW10_4.Text = ""
        End If
    End Sub

    Private Sub txtW5_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW5_6.LostFocus
        'Called when the comparison value of Feature 5 against Feature 6 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW5_6.Text)) OrElse CSng(txtW5_6.Text) = 0 Then txtW5_6.Text = ""
        If Not (txtW5_6.Text = "") Then
            sngW(5, 6) = txtW5_6.Text
            sngW(6, 5) = 1 / sngW(5, 6)
            lblW6_5.Text = Format(sngW(6, 5), "###0.00##")
        Else
            lblW6_5.Text = ""
        End If
    End Sub

    Private Sub txtW5_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW5_7.LostFocus
        'Called when the comparison value of Feature 5 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW5_7.Text)) OrElse CSng(txtW5_7.Text) = 0 Then txtW5_7.Text = ""
        If Not (txtW5_7.Text = "") Then
            sngW(5, 7) = txtW5_7.Text
            sngW(7, 5) = 1 / sngW(5, 7)
            lblW7_5.Text = Format(sngW(7, 5), "###0.00##")
        Else
            lblW7_5.Text = ""
        End If
    End Sub

    Private Sub txtW5_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW5_8.LostFocus
        'Called when the comparison value of Feature 5 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW5_8.Text)) OrElse CSng(txtW5_8.Text) = 0 Then txtW5_8.Text = ""
        If Not (txtW5_8.Text = "") Then
            sngW(5, 8) = txtW5_8.Text
            sngW(8, 5) = 1 / sngW(5, 8)
            lblW8_5.Text = Format(sngW(8, 5), "###0.00##")
        Else
            lblW8_5.Text = ""
        End If
    End Sub

    Private Sub txtW5_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW5_9.LostFocus
        'Called when the comparison value of Feature 5 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW5_9.Text)) OrElse CSng(txtW5_9.Text) = 0 Then txtW5_9.Text = ""
        If Not (txtW5_9.Text = "") Then
            sngW(5, 9) = txtW5_9.Text
            sngW(9, 5) = 1 / sngW(5, 9)
            lblW9_5.Text = Format(sngW(9, 5), "###0.00##")
        Else
            lblW9_5.Text = ""
        End If
    End Sub

    Private Sub txtW5_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW5_10.LostFocus
        'Called when the comparison value of Feature 5 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW5_10.Text)) OrElse CSng(txtW5_10.Text) = 0 Then txtW5_10.Text = ""
        If Not (txtW5_10.Text = "") Then
            sngW(5, 10) = txtW5_10.Text
            sngW(10, 5) = 1 / sngW(5, 10)
            lblW10_5.Text = Format(sngW(10, 5), "###0.00##")
        Else
            lblW10_5.Text = ""
        End If
    End Sub

    Private Sub txtW6_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW6_7.LostFocus
        'Called when the comparison value of Feature 6 against Feature 7 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW6_7.Text)) OrElse CSng(txtW6_7.Text) = 0 Then txtW6_7.Text = ""
        If Not (txtW6_7.Text = "") Then
            sngW(6, 7) = txtW6_7.Text
            sngW(7, 6) = 1 / sngW(6, 7)
            lblW7_6.Text = Format(sngW(7, 6), "###0.00##")
        Else
            lblW7_6.Text = ""
        End If
    End Sub

    Private Sub txtW6_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW6_8.LostFocus
        'Called when the comparison value of Feature 6 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW6_8.Text)) OrElse CSng(txtW6_8.Text) = 0 Then txtW6_8.Text = ""
        If Not (txtW6_8.Text = "") Then
            sngW(6, 8) = txtW6_8.Text
            sngW(8, 6) = 1 / sngW(6, 8)
            lblW8_6.Text = Format(sngW(8, 6), "###0.00##")
        Else
            lblW8_6.Text = ""
        End If
    End Sub

    Private Sub txtW6_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW6_9.LostFocus
        'Called when the comparison value of Feature 6 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW6_9.Text)) OrElse CSng(txtW6_9.Text) = 0 Then txtW6_9.Text = ""
        If Not (txtW6_9.Text = "") Then
            sngW(6, 9) = txtW6_9.Text
            sngW(9, 6) = 1 / sngW(6, 9)
            lblW9_6.Text = Format(sngW(9, 6), "###0.00##")
        Else
            lblW9_6.Text = ""
        End If
    End Sub

    Private Sub txtW6_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW6_10.LostFocus
        'Called when the comparison value of Feature 6 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW6_10.Text)) OrElse CSng(txtW6_10.Text) = 0 Then txtW6_10.Text = ""
        If Not (txtW6_10.Text = "") Then
            sngW(6, 10) = txtW6_10.Text
            sngW(10, 6) = 1 / sngW(6, 10)
            lblW10_6.Text = Format(sngW(10, 6), "###0.00##")
        Else
            lblW10_6.Text = ""
        End If
    End Sub

    Private Sub txtW7_8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW7_8.LostFocus
        'Called when the comparison value of Feature 7 against Feature 8 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW7_8.Text)) OrElse CSng(txtW7_8.Text) = 0 Then txtW7_8.Text = ""
        If Not (txtW7_8.Text = "") Then
            sngW(7, 8) = txtW7_8.Text
            sngW(8, 7) = 1 / sngW(7, 8)
            lblW8_7.Text = Format(sngW(8, 7), "###0.00##")
        Else
            lblW8_7.Text = ""
        End If
    End Sub

    Private Sub txtW7_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW7_9.LostFocus
        'Called when the comparison value of Feature 7 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW7_9.Text)) OrElse CSng(txtW7_9.Text) = 0 Then txtW7_9.Text = ""
        If Not (txtW7_9.Text = "") Then
            sngW(7, 9) = txtW7_9.Text
            sngW(9, 7) = 1 / sngW(7, 9)
            lblW9_7.Text = Format(sngW(9, 7), "###0.00##")
        Else
            lblW9_7.Text = ""
        End If
    End Sub

    Private Sub txtW7_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW7_10.LostFocus
        'Called when the comparison value of Feature 7 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW7_10.Text)) OrElse CSng(txtW7_10.Text) = 0 Then txtW7_10.Text = ""
        If Not (txtW7_10.Text = "") Then
            sngW(7, 10) = txtW7_10.Text
            sngW(10, 7) = 1 / sngW(7, 10)
            lblW10_7.Text = Format(sngW(10, 7), "###0.00##")
        Else
            lblW10_7.Text = ""
        End If
    End Sub

    Private Sub txtW8_9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW8_9.LostFocus
        'Called when the comparison value of Feature 8 against Feature 9 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW8_9.Text)) OrElse CSng(txtW8_9.Text) = 0 Then txtW8_9.Text = ""
        If Not (txtW8_9.Text = "") Then
            sngW(8, 9) = txtW8_9.Text
            sngW(9, 8) = 1 / sngW(8, 9)
            lblW9_8.Text = Format(sngW(9, 8), "###0.00##")
        Else
            lblW9_8.Text = ""
        End If
    End Sub

    Private Sub txtW8_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW8_10.LostFocus
        'Called when the comparison value of Feature 8 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW8_10.Text)) OrElse CSng(txtW8_10.Text) = 0 Then txtW8_10.Text = ""
        If Not (txtW8_10.Text = "") Then
            sngW(8, 10) = txtW8_10.Text
            sngW(10, 8) = 1 / sngW(8, 10)
            lblW10_8.Text = Format(sngW(10, 8), "###0.00##")
        Else
            lblW10_8.Text = ""
        End If
    End Sub

    Private Sub txtW9_10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtW9_10.LostFocus
        'Called when the comparison value of Feature 9 against Feature 10 is changed
        'Purpose is to either reject improper input or store the value and its reciprocal
        If Not (IsNumeric(txtW9_10.Text)) OrElse CSng(txtW9_10.Text) = 0 Then txtW9_10.Text = ""
        If Not (txtW9_10.Text = "") Then
            sngW(9, 10) = txtW9_10.Text
            sngW(10, 9) = 1 / sngW(9, 10)
            lblW10_9.Text = Format(sngW(10, 9), "###0.00##")
        Else
            lblW10_9.Text = ""
        End If
    End Sub

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        'Called when the File - Open Menu item is clicked
        'Purpose is to open a previously saved AHP file

        Dim objStreamReader As System.IO.StreamReader

        ' Cleared before the dialog so it opens with no name. If the user cancels, strFileName
        ' stays empty and later save dialogs start blank as well.
        strFileName = ""

        With OpenFileDialog1
            'Set values in common dialog control to filter for .AHP files with a default of all files
            .Filter = "AHP files (*.ahp)|*.ahp|All files (*.*)|*.*"
            .FilterIndex = 1
            .Title = "Open File"
            .FileName = strFileName

        End With

        'If the user picks Ok then open the data file
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            'Set form title to include this file name
            Me.Text = "AHP - Pairwise comparison matrix (" & OpenFileDialog1.FileName & ")"

            Call InitializeValues()

            ' All ten slots are reset whatever the new intF is. Names and values from a previously
            ' loaded larger matrix therefore cannot survive into a smaller one. This reset has to
            ' come before reading, because the file never supplies the lower cells.
            For i = 1 To 10
                strF(i) = ""
                For j = 1 To 10
                    'Initialize each element as zero
                    sngW(i, j) = 0
                Next j
                'Set principal diagonal to 1
                sngW(i, i) = 1
            Next i

            Call InitializeForm()

            ' The opened path is kept in strFileName so that Save As and Export offer it as the
            ' default name.
            strFileName = OpenFileDialog1.FileName
            'Open the file selected by the common dialog control
            objStreamReader = New System.IO.StreamReader(strFileName)
            Try

                ' Read Files data.

                ' The first line must convert to a whole number of features. Non-numeric text makes
                ' this implicit conversion throw InvalidCastException. The layout expected is the one
                ' Save As writes: the count, then intF names, then the upper-triangle values.
                'Read number of features
                intF = objStreamReader.ReadLine
                For i = 1 To intF
                    'Read each feature name
                    strF(i) = objStreamReader.ReadLine
                Next i

                'Store the values above the principal diagonal into the 2d array
                For i = 1 To intF - 1
                    ' The file holds only the cells above the diagonal, row by row: sngW(1, 2) to
                    ' sngW(1, n), then sngW(2, 3) onward. That is n(n-1)/2 values, six for four
                    ' features. Cells below the diagonal keep the zero set by the reset loop.
                    For j = i + 1 To intF
                        sngW(i, j) = objStreamReader.ReadLine
                    Next j
                Next i

            Catch ex As Exception
                ' A count or value that is not a number ends the opening here, with the form left
                ' cleared, instead of ending the program.
                MsgBox(ex.Message)
                Exit Sub
            Finally
                'Close the file
                objStreamReader.Close()
                objStreamReader = Nothing
            End Try


            'Initialize text boxes
            txtFeature1.Text = strF(1)
            ' All ten name boxes are filled, not just the first intF. Slots past intF hold the
            ' empty string from the reset loop, which blanks their boxes.
            txtFeature2.Text = strF(2)
            txtFeature3.Text = strF(3)
            txtFeature4.Text = strF(4)
            txtFeature5.Text = strF(5)
            txtFeature6.Text = strF(6)
            txtFeature7.Text = strF(7)
            txtFeature8.Text = strF(8)
            txtFeature9.Text = strF(9)
            txtFeature10.Text = strF(10)

            Call VisibleLabelBoxesFeature1()
            Call VisibleLabelBoxesFeature2()
            Call VisibleLabelBoxesFeature3()
            Call VisibleLabelBoxesFeature4()
            Call VisibleLabelBoxesFeature5()
            Call VisibleLabelBoxesFeature6()
            Call VisibleLabelBoxesFeature7()
            Call VisibleLabelBoxesFeature8()
            Call VisibleLabelBoxesFeature9()
            Call VisibleLabelBoxesFeature10()
            Call FillingTextBoxesAndLabels()
            ' Results are recalculated right after loading and before printing, so the shown
            ' weights match the opened file without any edit.
            Call CalculateResults()
            Call PrintingResults()

        End If


    End Sub

    Private Sub mnuFileExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExport.Click
        'Called when the File - Export menu item is clicked
        'Purpose is to export the pairwise comparison matrix and the AHP results to a Text file


        Dim objStreamWriter As System.IO.StreamWriter
        'First part of file to be exported
        ' txtFileOut is rebuilt from the start here, as in Save As, so neither output carries text
        ' left over by the other.
        txtFileOut = "Results from AHP v 2.0" & vbCrLf & vbCrLf & "Number of Features: "
        ' The count follows a tab, so it lands in the second column when the report is opened as
        ' tab-separated data.
        txtFileOut = txtFileOut & vbTab & intF & vbCrLf & vbCrLf
        txtFileOut = txtFileOut & "Pairwise comparison matrix" & vbTab & "Feature"
        For i = 1 To intF
            txtFileOut = txtFileOut & vbTab & strF(i)
        Next i
        txtFileOut = txtFileOut & vbCrLf
        'Exports the pair wise comparison matrix
        For j = 1 To intF
            txtFileOut = txtFileOut & j & vbTab & strF(j)
            For i = 1 To intF
                ' Values are written unformatted in the current culture's format. For example, 1/3
                ' held as a Single appears as 0.3333333, not the rounded 0.3333 of the on-screen
                ' label.
                txtFileOut = txtFileOut & vbTab & sngW(i, j)
            Next i
            txtFileOut = txtFileOut & vbCrLf
        Next j
        'Prepares the text file to be exported
        txtFileOut = txtFileOut & vbCrLf
        txtFileOut = txtFileOut & "Results - Relative weights in feature order" & vbTab & "Feature" & vbTab & "Weight" & vbCrLf
        'Exports the relative weights in original feature order
        For i = 1 To intF
            txtFileOut = txtFileOut & i & vbTab & strF(i) & vbTab
            txtFileOut = txtFileOut & dblWR(i) & vbCrLf
        Next i
        txtFileOut = txtFileOut & vbCrLf
        'Prepares text file to be exported
        txtFileOut = txtFileOut & "Results - Relative weights in weight order" & vbTab & "Feature" & vbTab & "Weight" & vbCrLf
        'Exports the relative weights in ranked feature order
        For i = intF To 1 Step -1
            txtFileOut = txtFileOut & i & vbTab & strRank(i) & vbTab
            txtFileOut = txtFileOut & dblRankWeight(i) & vbCrLf
        Next i
        txtFileOut = txtFileOut & vbCrLf
        txtFileOut = txtFileOut & "Consistency Ratio = " & vbTab & dblConsistencyRatio
        'Prepares common dialog control to allow the user to pick and existing file to
        'overwrite or else enter a new text file name. The common dialog control will
        'show only txt files with a default of all file types.
        With SaveFileDialog1
            .DefaultExt = "txt"
            .FileName = strFileName
            .Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
            .FilterIndex = 1
            .OverwritePrompt = True
            .Title = "Export File"
        End With

        'If the dialog is used then open the file for writing with this filename
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' After an export, strFileName points at the .txt report, so a later Save As proposes
            ' that name rather than the .ahp file.
            strFileName = SaveFileDialog1.FileName

            ' False means an existing file is replaced, not appended to. The dialog's overwrite
            ' prompt is the only confirmation.
            objStreamWriter = New System.IO.StreamWriter(strFileName, False)

            objStreamWriter.Write(txtFileOut)

            objStreamWriter.Close()

            objStreamWriter = Nothing

        End If

    End Sub

    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveAs.Click
        'Called when the file - save as menu item is clicked
        'Purpose is to save the pairwise comparison matrix through a common dialog
        'control to allow the user to enter a name of a file or else choose to 
        'overwrite an old file name.
        'Prepares the pairwise comparison matrix
        txtFileOut = intF
        For i = 1 To intF
            ' Lines are separated by vbLf alone, with none after the last value. ReadLine treats a
            ' bare line feed as a line end, so Open reads the lines back in this order. Four
            ' features give 1 + 4 + 6 = 11 lines.
            txtFileOut = txtFileOut & vbLf & strF(i)
        Next i
        For i = 1 To intF - 1
            For j = i + 1 To intF
                ' Only cells above the diagonal are saved. Numbers are written in the current
                ' culture's format, the same format the implicit conversions in Open use when
                ' reading them back.
                txtFileOut = txtFileOut & vbLf & sngW(i, j)
            Next j
        Next i
        'Calls the subroutine that saves the pairwise comparison matrix to the .ahp file.
        Call SaveFileDialog()

    End Sub

    ''' <summary>
    ''' Writes whatever txtFileOut already holds, so the caller must build the .ahp text first, as
    ''' Save As does. The check for an existing file is done by the dialog through OverwritePrompt.
    ''' </summary>
    Public Sub SaveFileDialog()
        'Called when saving the pairwise comparison matrix
        'Purpose is to save an existing pairwise comparison matrix or to prepare the
        'common dialog control to enter a name for a file. It also checks whether the file
        'already exists before overwriting it.
        Dim objStreamWriter As System.IO.StreamWriter

        With SaveFileDialog1
            .DefaultExt = "ahp"
            .FileName = strFileName
            .Filter = "AHP files (*.ahp)|*.ahp|All files (*.*)|*.*"
            .FilterIndex = 1
            .OverwritePrompt = True
            .Title = "Save File"
        End With

        ' On cancel nothing is written, and strFileName and the form title keep their old values.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            strFileName = SaveFileDialog1.FileName

            ' False replaces the whole file, so no values from an earlier, larger matrix remain at
            ' its end.
            objStreamWriter = New System.IO.StreamWriter(strFileName, False)


            objStreamWriter.Write(txtFileOut)

            objStreamWriter.Close()

            objStreamWriter = Nothing

            ' The title changes only after the write has completed.
            Me.Text = "AHP - Pairwise comparison matrix (" & SaveFileDialog1.FileName & ")"
        End If
    End Sub

End Class
