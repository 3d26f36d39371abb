' Handles the form's menu commands: saving the feature names and pairwise weights to a text file,
' printing a screen capture, clearing the form, running the weight calculation and opening the
' help windows. The data lives in shared state: intF holds the feature count, strF(1..intF) the
' names and sngW(i, j) the pairwise weights. FillingTextBoxesAndLabels copies the upper triangle
' of sngW into text boxes, stores each mirrored cell as the reciprocal and shows it in a label.
' Printing is a two-stage path: a keystroke puts a screen capture on the clipboard, then
' PrintPageHandler reads that bitmap while the page prints.
Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class Form_AHP
    ''' <summary>
    ''' Builds txtFileOut as line-feed separated text: the count, then one name per line, then the
    ''' upper-triangle weights row by row. For intF = 3 with names A, B, C the text is 3, A, B, C,
    ''' sngW(1,2), sngW(1,3), sngW(2,3), seven lines in all; in general intF*(intF-1)/2 weights
    ''' follow the names.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuSave.Click
        ' The count comes first, so the names and weights after it can be split purely by
        ' position.
        txtFileOut = CStr(intF)

        For i = 1 To intF
            txtFileOut = txtFileOut & vbLf & strF(i)
        Next i

        ' Only cells right of the diagonal are written, which is why the outer loop stops at intF
        ' - 1. Neither the diagonal nor the lower triangle is saved; FillingTextBoxesAndLabels
        ' derives the lower triangle as reciprocals of the upper one.
        For i = 1 To intF - 1
            For j = i + 1 To intF
                txtFileOut = txtFileOut & vbLf & CStr(sngW(i, j))
            Next j
        Next i

        'save data to a file
        If strFileName = "" Then
            ' txtFileOut is built before this branch, so it holds the same text whether a file
            ' name still has to be chosen or is already known.
            SaveFileDialog()
        Else
            Dim FileWriter As IO.StreamWriter
            ' Passing False for append overwrites any existing file instead of adding to it.
            FileWriter = New IO.StreamWriter(strFileName, False)
            ' Write rather than WriteLine, so no line feed follows the last weight.
            FileWriter.Write(txtFileOut)

            'close the text file 
            FileWriter.Close()
            FileWriter = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Sends the Ctrl+Alt+PrintScreen keystroke twice, with 5 ms pauses, to place a screen capture
    ''' on the clipboard. PrintScreen comes last because the page handler reads the image only from
    ''' the clipboard.
    ''' </summary>
    Private Sub mnuFilePrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFilePrint.Click
        System.Threading.Thread.Sleep(5)
        'copy screen to clipboard
        SendKeys.SendWait("^%{PRTSC}")
        System.Threading.Thread.Sleep(5)
        SendKeys.SendWait("^%{PRTSC}")
        PrintScreen()
    End Sub

    ''' <summary>
    ''' Creates a PrintDocument, wires its PrintPage event to PrintPageHandler and prints only when
    ''' the user confirms the print dialog. Any exception, including one raised during printing, is
    ''' shown in a message box instead of propagating.
    ''' </summary>
    Private Sub PrintScreen()
        'Purpose: print the screen bitmap saved in the clipboard
        Try

            'declare a new PrintDocument
            Dim pd As New PrintDocument()

            'set the document to handle the pagepaint event 
            AddHandler pd.PrintPage, AddressOf PrintPageHandler

            'define a printdialog 
            Dim pdi As New PrintDialog With {
                .Document = pd
            }

            'print the screen image
            If (pdi.ShowDialog = DialogResult.OK) Then
                ' Print raises PrintPage for each page. The handler never sets HasMorePages, so
                ' exactly one page is produced.
                pd.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lays out the page from the top-left corner: a header line, then the clipboard bitmap just
    ''' below it. The bitmap is scaled into a box no wider than the page minus 50 and no taller than
    ''' the page minus 25, not cropped. On a page 850 wide, a 1024-wide bitmap is squeezed to 800,
    ''' while a 600-wide one keeps 600. On a page 1100 tall, a 1200-tall bitmap becomes 1075.
    ''' </summary>
    Private Sub PrintPageHandler(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        'Print the bitmap found on the clipboard; 
        'if there is none, the page is cancelled. 

        Dim bMap As System.Drawing.Bitmap = Nothing
        Dim aBrush As SolidBrush = Nothing
        Dim aFont As Font = Nothing
        Dim aStringFormat As StringFormat = Nothing
        Dim devInfo As String
        Dim MapHeight, MapWidth As Integer
        Dim aGraphics As Graphics
        Dim curX, curY As Single

        Try
            'first try to set a bitmap object from the 
            'clipboard object 
            If Clipboard.GetDataObject().GetDataPresent(DataFormats.Bitmap, True) Then
                ' The check passes True for autoConvert, so clipboard data that can be converted
                ' to a bitmap also counts as present.
                bMap = DirectCast(Clipboard.GetDataObject.GetData(DataFormats.Bitmap), Bitmap)

                ' aGraphics is the same Graphics object as e.Graphics; both names draw on the
                ' page.
                aGraphics = e.Graphics
                aFont = New Font("Arial", 12)
                aBrush = New SolidBrush(Color.Black)
                curX = 0
                curY = 0
                aStringFormat = New StringFormat()

                ' The header records the local short date, short time and the machine name at the
                ' moment the page is drawn.
                devInfo = "Printed: " & Now.ToShortDateString & " at " & Now.ToShortTimeString & " on " & SystemInformation.ComputerName

                e.Graphics.DrawString(devInfo, aFont, aBrush, curX, curY, aStringFormat)
                ' curY moves down by one line of the 12-point font, so the image starts directly
                ' below the header text.
                curY += aFont.GetHeight(e.Graphics)
                'define the Width to be printed 
                MapWidth = CInt(IIf(bMap.Width > e.PageBounds.Width - 50, e.PageBounds.Width - 50, bMap.Width))
                ' the Height of the image 
                MapHeight = CInt(IIf(bMap.Height > e.PageBounds.Height - 25, e.PageBounds.Height - 25, bMap.Height))
                'draw the image from clipboard 
                aGraphics.DrawImage(bMap, curX, curY, MapWidth, MapHeight)
            Else
                e.Cancel = True 'nothing in the clipboard to print 
            End If
        Catch ex As Exception
            ' Any failure while reading or drawing the bitmap cancels the page rather than
            ' printing a partial one.
            e.Cancel = True 'some kind of error
        Finally
            'release the bitmap and the drawing objects, also when drawing fails
            If bMap IsNot Nothing Then bMap.Dispose()
            If aFont IsNot Nothing Then aFont.Dispose()
            If aBrush IsNot Nothing Then aBrush.Dispose()
            If aStringFormat IsNot Nothing Then aStringFormat.Dispose()
        End Try
    End Sub
 
    ''' <summary>
    ''' Blanks every feature input and weight display on the form: 10 feature text boxes, 10 feature
    ''' labels, 45 text boxes and 45 labels for the weights (10*9/2 pairs each). Only the controls
    ''' change; strF and sngW are left untouched, and mnuAnalysisClearForm_Click resets them
    ''' separately.
    ''' </summary>
    Public Sub InitializeForm()
        Me.txtFeature1.Text = ""
        Me.txtFeature2.Text = ""
        Me.txtFeature3.Text = ""
        Me.txtFeature4.Text = ""
        Me.txtFeature5.Text = ""
        Me.txtFeature6.Text = ""
        Me.txtFeature7.Text = ""
        Me.txtFeature8.Text = ""
        Me.txtFeature9.Text = ""
        Me.txtFeature10.Text = ""

        Me.lblFeat1.Text = ""
        Me.lblFeat2.Text = ""
        Me.lblFeat3.Text = ""
        Me.lblFeat4.Text = ""
        Me.lblFeat5.Text = ""
        Me.lblFeat6.Text = ""
        Me.lblFeat7.Text = ""
        Me.lblFeat8.Text = ""
        Me.lblFeat9.Text = ""
        Me.lblFeat10.Text = ""

        ' Each txtWi_j with i < j holds an upper-triangle weight.
        Me.txtW1_2.Text = ""
        Me.txtW1_3.Text = ""
        Me.txtW2_3.Text = ""
        Me.txtW1_4.Text = ""
        Me.txtW2_4.Text = ""
        Me.txtW3_4.Text = ""
        Me.txtW1_5.Text = ""
        Me.txtW2_5.Text = ""
        Me.txtW3_5.Text = ""
        Me.txtW4_5.Text = ""
        Me.txtW1_6.Text = ""
        Me.txtW2_6.Text = ""
        Me.txtW3_6.Text = ""
        Me.txtW4_6.Text = ""
        Me.txtW5_6.Text = ""
        Me.txtW1_7.Text = ""
        Me.txtW2_7.Text = ""
        Me.txtW3_7.Text = ""
        Me.txtW4_7.Text = ""
        Me.txtW5_7.Text = ""
        Me.txtW6_7.Text = ""
        Me.txtW1_8.Text = ""
        Me.txtW2_8.Text = ""
        Me.txtW3_8.Text = ""
        Me.txtW4_8.Text = ""
        Me.txtW5_8.Text = ""
        Me.txtW6_8.Text = ""
        Me.txtW7_8.Text = ""
        Me.txtW1_9.Text = ""
        Me.txtW2_9.Text = ""
        Me.txtW3_9.Text = ""
        Me.txtW4_9.Text = ""
        Me.txtW5_9.Text = ""
        Me.txtW6_9.Text = ""
        Me.txtW7_9.Text = ""
        Me.txtW8_9.Text = ""
        Me.txtW1_10.Text = ""
        Me.txtW2_10.Text = ""
        Me.txtW3_10.Text = ""
        Me.txtW4_10.Text = ""
        Me.txtW5_10.Text = ""
        Me.txtW6_10.Text = ""
        Me.txtW7_10.Text = ""
        Me.txtW8_10.Text = ""
        Me.txtW9_10.Text = ""

        ' Each lblWj_i with j > i shows the mirrored reciprocal cell below the diagonal.
        Me.lblW2_1.Text = ""
        Me.lblW3_1.Text = ""
        Me.lblW3_2.Text = ""
        Me.lblW4_1.Text = ""
        Me.lblW4_2.Text = ""
        Me.lblW4_3.Text = ""
        Me.lblW5_1.Text = ""
        Me.lblW5_2.Text = ""
        Me.lblW5_3.Text = ""
        Me.lblW5_4.Text = ""
        Me.lblW6_1.Text = ""
        Me.lblW6_2.Text = ""
        Me.lblW6_3.Text = ""
        Me.lblW6_4.Text = ""
        Me.lblW6_5.Text = ""
        Me.lblW7_1.Text = ""
        Me.lblW7_2.Text = ""
        Me.lblW7_3.Text = ""
        Me.lblW7_4.Text = ""
        Me.lblW7_5.Text = ""
        Me.lblW7_6.Text = ""
        Me.lblW8_1.Text = ""
        Me.lblW8_2.Text = ""
        Me.lblW8_3.Text = ""
        Me.lblW8_4.Text = ""
        Me.lblW8_5.Text = ""
        Me.lblW8_6.Text = ""
        Me.lblW8_7.Text = ""
        Me.lblW9_1.Text = ""
        Me.lblW9_2.Text = ""
        Me.lblW9_3.Text = ""
        Me.lblW9_4.Text = ""
        Me.lblW9_5.Text = ""
        Me.lblW9_6.Text = ""
        Me.lblW9_7.Text = ""
        Me.lblW9_8.Text = ""
        Me.lblW10_1.Text = ""
        Me.lblW10_2.Text = ""
        Me.lblW10_3.Text = ""
        Me.lblW10_4.Text = ""
        Me.lblW10_5.Text = ""
        Me.lblW10_6.Text = ""
        Me.lblW10_7.Text = ""
        Me.lblW10_8.Text = ""
        Me.lblW10_9.Text = ""
    End Sub

    ''' <summary>
    ''' Works from feature 10 down to feature 2. For each column k below intF + 1 it writes sngW(i,
    ''' k), i &lt; k, into the text boxes, stores sngW(k, i) = 1 / sngW(i, k) and shows that value
    ''' in the matching label. The blocks add up: with intF = 4 only the blocks for columns 4, 3 and
    ''' 2 run, and with intF of 1 or less nothing changes. The diagonal is never set here.
    ''' </summary>
    Public Sub FillingTextBoxesAndLabels()
        '-----filling up the bottom diagonal of the matrix
        '-----10 features
        If intF > 9 Then
            ' CStr writes the full stored value, whereas the labels below are rounded by Format.
            txtW1_10.Text = CStr(sngW(1, 10))
            txtW2_10.Text = CStr(sngW(2, 10))
            txtW3_10.Text = CStr(sngW(3, 10))
            txtW4_10.Text = CStr(sngW(4, 10))
            txtW5_10.Text = CStr(sngW(5, 10))
            txtW6_10.Text = CStr(sngW(6, 10))
            txtW7_10.Text = CStr(sngW(7, 10))
            txtW8_10.Text = CStr(sngW(8, 10))
            txtW9_10.Text = CStr(sngW(9, 10))
            ' This keeps the matrix reciprocal, so sngW(i, j) * sngW(j, i) = 1. With sngW(1, 10) =
            ' 4, sngW(10, 1) becomes 0.25.
            sngW(10, 1) = 1 / sngW(1, 10)
            sngW(10, 2) = 1 / sngW(2, 10)
            sngW(10, 3) = 1 / sngW(3, 10)
            sngW(10, 4) = 1 / sngW(4, 10)
            sngW(10, 5) = 1 / sngW(5, 10)
            sngW(10, 6) = 1 / sngW(6, 10)
            sngW(10, 7) = 1 / sngW(7, 10)
            sngW(10, 8) = 1 / sngW(8, 10)
            sngW(10, 9) = 1 / sngW(9, 10)
            ' The pattern "###0.00##" shows at least two and at most four decimals: 0.25 shows as
            ' 0.25, 1/7 as 0.1429 and 5 as 5.00.
            lblW10_1.Text = Format(sngW(10, 1), "###0.00##")
            lblW10_2.Text = Format(sngW(10, 2), "###0.00##")
            lblW10_3.Text = Format(sngW(10, 3), "###0.00##")
            lblW10_4.Text = Format(sngW(10, 4), "###0.00##")
            lblW10_5.Text = Format(sngW(10, 5), "###0.00##")
            lblW10_6.Text = Format(sngW(10, 6), "###0.00##")
            lblW10_7.Text = Format(sngW(10, 7), "###0.00##")
            lblW10_8.Text = Format(sngW(10, 8), "###0.00##")
            lblW10_9.Text = Format(sngW(10, 9), "###0.00##")
        End If

        '-----9 features
        If intF > 8 Then
            txtW1_9.Text = CStr(sngW(1, 9))
            txtW2_9.Text = CStr(sngW(2, 9))
            txtW3_9.Text = CStr(sngW(3, 9))
            txtW4_9.Text = CStr(sngW(4, 9))
            txtW5_9.Text = CStr(sngW(5, 9))
            txtW6_9.Text = CStr(sngW(6, 9))
            txtW7_9.Text = CStr(sngW(7, 9))
            txtW8_9.Text = CStr(sngW(8, 9))
            sngW(9, 1) = 1 / sngW(1, 9)
            sngW(9, 2) = 1 / sngW(2, 9)
            sngW(9, 3) = 1 / sngW(3, 9)
            sngW(9, 4) = 1 / sngW(4, 9)
            sngW(9, 5) = 1 / sngW(5, 9)
            sngW(9, 6) = 1 / sngW(6, 9)
            sngW(9, 7) = 1 / sngW(7, 9)
            sngW(9, 8) = 1 / sngW(8, 9)
            lblW9_1.Text = Format(sngW(9, 1), "###0.00##")
            lblW9_2.Text = Format(sngW(9, 2), "###0.00##")
            lblW9_3.Text = Format(sngW(9, 3), "###0.00##")
            lblW9_4.Text = Format(sngW(9, 4), "###0.00##")
            lblW9_5.Text = Format(sngW(9, 5), "###0.00##")
            lblW9_6.Text = Format(sngW(9, 6), "###0.00##")
            lblW9_7.Text = Format(sngW(9, 7), "###0.00##")
            lblW9_8.Text = Format(sngW(9, 8), "###0.00##")
        End If

        '-----8 features
        If intF > 7 Then
            txtW1_8.Text = CStr(sngW(1, 8))
            txtW2_8.Text = CStr(sngW(2, 8))
            txtW3_8.Text = CStr(sngW(3, 8))
            txtW4_8.Text = CStr(sngW(4, 8))
            txtW5_8.Text = CStr(sngW(5, 8))
            txtW6_8.Text = CStr(sngW(6, 8))
            txtW7_8.Text = CStr(sngW(7, 8))
            sngW(8, 1) = 1 / sngW(1, 8)
            sngW(8, 2) = 1 / sngW(2, 8)
            sngW(8, 3) = 1 / sngW(3, 8)
            sngW(8, 4) = 1 / sngW(4, 8)
            sngW(8, 5) = 1 / sngW(5, 8)
            sngW(8, 6) = 1 / sngW(6, 8)
            sngW(8, 7) = 1 / sngW(7, 8)
            lblW8_1.Text = Format(sngW(8, 1), "###0.00##")
            lblW8_2.Text = Format(sngW(8, 2), "###0.00##")
            lblW8_3.Text = Format(sngW(8, 3), "###0.00##")
            lblW8_4.Text = Format(sngW(8, 4), "###0.00##")
            lblW8_5.Text = Format(sngW(8, 5), "###0.00##")
            lblW8_6.Text = Format(sngW(8, 6), "###0.00##")
            lblW8_7.Text = Format(sngW(8, 7), "###0.00##")
        End If

        '-----7 features
        If intF > 6 Then
            txtW1_7.Text = CStr(sngW(1, 7))
            txtW2_7.Text = CStr(sngW(2, 7))
            txtW3_7.Text = CStr(sngW(3, 7))
            txtW4_7.Text = CStr(sngW(4, 7))
            txtW5_7.Text = CStr(sngW(5, 7))
            txtW6_7.Text = CStr(sngW(6, 7))
            sngW(7, 1) = 1 / sngW(1, 7)
            sngW(7, 2) = 1 / sngW(2, 7)
            sngW(7, 3) = 1 / sngW(3, 7)
            sngW(7, 4) = 1 / sngW(4, 7)
            sngW(7, 5) = 1 / sngW(5, 7)
            sngW(7, 6) = 1 / sngW(6, 7)
            lblW7_1.Text = Format(sngW(7, 1), "###0.00##")
            lblW7_2.Text = Format(sngW(7, 2), "###0.00##")
            lblW7_3.Text = Format(sngW(7, 3), "###0.00##")
            lblW7_4.Text = Format(sngW(7, 4), "###0.00##")
            lblW7_5.Text = Format(sngW(7, 5), "###0.00##")
            lblW7_6.Text = Format(sngW(7, 6), "###0.00##")
        End If

        '-----6 features
        If intF > 5 Then
            txtW1_6.Text = CStr(sngW(1, 6))
            txtW2_6.Text = CStr(sngW(2, 6))
            txtW3_6.Text = CStr(sngW(3, 6))
            txtW4_6.Text = CStr(sngW(4, 6))
            txtW5_6.Text = CStr(sngW(5, 6))
            sngW(6, 1) = 1 / sngW(1, 6)
            sngW(6, 2) = 1 / sngW(2, 6)
            sngW(6, 3) = 1 / sngW(3, 6)
            sngW(6, 4) = 1 / sngW(4, 6)
            sngW(6, 5) = 1 / sngW(5, 6)
            lblW6_1.Text = Format(sngW(6, 1), "###0.00##")
            lblW6_2.Text = Format(sngW(6, 2), "###0.00##")
            lblW6_3.Text = Format(sngW(6, 3), "###0.00##")
            lblW6_4.Text = Format(sngW(6, 4), "###0.00##")
            lblW6_5.Text = Format(sngW(6, 5), "###0.00##")
        End If

        '-----5 features
        If intF > 4 Then
            txtW1_5.Text = CStr(sngW(1, 5))
            txtW2_5.Text = CStr(sngW(2, 5))
            txtW3_5.Text = CStr(sngW(3, 5))
            txtW4_5.Text = CStr(sngW(4, 5))
            sngW(5, 1) = 1 / sngW(1, 5)
            sngW(5, 2) = 1 / sngW(2, 5)
            sngW(5, 3) = 1 / sngW(3, 5)
            sngW(5, 4) = 1 / sngW(4, 5)
            lblW5_1.Text = Format(sngW(5, 1), "###0.00##")
            lblW5_2.Text = Format(sngW(5, 2), "###0.00##")
            lblW5_3.Text = Format(sngW(5, 3), "###0.00##")
            lblW5_4.Text = Format(sngW(5, 4), "###0.00##")
        End If

        '-----4 features
        If intF > 3 Then
            txtW1_4.Text = CStr(sngW(1, 4))
            txtW2_4.Text = CStr(sngW(2, 4))
            txtW3_4.Text = CStr(sngW(3, 4))
            sngW(4, 1) = 1 / sngW(1, 4)
            sngW(4, 2) = 1 / sngW(2, 4)
            sngW(4, 3) = 1 / sngW(3, 4)
            lblW4_1.Text = Format(sngW(4, 1), "###0.00##")
            lblW4_2.Text = Format(sngW(4, 2), "###0.00##")
            lblW4_3.Text = Format(sngW(4, 3), "###0.00##")
        End If

        '-----3 features
        If intF > 2 Then
            txtW1_3.Text = CStr(sngW(1, 3))
            txtW2_3.Text = CStr(sngW(2, 3))
            sngW(3, 1) = 1 / sngW(1, 3)
            sngW(3, 2) = 1 / sngW(2, 3)
            lblW3_1.Text = Format(sngW(3, 1), "###0.00##")
            lblW3_2.Text = Format(sngW(3, 2), "###0.00##")
        End If

        '-----2 features
        If intF > 1 Then
            ' This block runs for every intF of 2 or more, filling the single pair that every
            ' comparison has.
            txtW1_2.Text = CStr(sngW(1, 2))
            sngW(2, 1) = 1 / sngW(1, 2)
            lblW2_1.Text = Format(sngW(2, 1), "###0.00##")
        End If


    End Sub

    ''' <summary>
    ''' Blanks the controls, then empties names 1 to 10 and zeroes all 100 cells of sngW, including
    ''' the diagonal. intF and strFileName are not changed here.
    ''' </summary>
    Private Sub mnuAnalysisClearForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAnalysisClearForm.Click
        InitializeForm()

        'initialize the factors in the array
        For i = 1 To 10
            strF(i) = ""
            For j = 1 To 10
                sngW(i, j) = 0
            Next j
        Next i

    End Sub

    Private Sub mnuHelpAboutAHP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAboutAHP.Click
        HelpAbout.Show()
    End Sub

    ''' <summary>
    ''' Focuses the form, then runs the feature count, value setup, calculation and result output in
    ''' this fixed order, each step working on the shared fields.
    ''' </summary>
    Private Sub mnuAnalysisCalculateWeights_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAnalysisCalculateWeights.Click
        Me.Focus()
        CalculateNumberOfFeatures()
        InitializeValues()
        CalculateResults()
        PrintingResults()

    End Sub

    Private Sub mnuHelpWeightDiagram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpWeightDiagram.Click
        ' Show opens the VB default instance of FormHelpWeightDiagram without blocking this form,
        ' so the user can keep working while it is open.
        FormHelpWeightDiagram.Show()
    End Sub


    Private Sub mnuAHPHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuAHPHelp.Click
        ' Opened without blocking, like the other help windows.
        HelpAHP.Show()
    End Sub
End Class
