Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the main window as a user does: boxes are filled and left, so that their LostFocus
''' handlers run, and the file dialogs are answered with a path and their Save or Open button.
''' </summary>
Friend Module TestSupport

    Friend Function ShowMainWindow() As Form_AHP
        Dim form As New Form_AHP()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Sub Enter(ByVal form As Form_AHP, ByVal boxName As String, ByVal text As String)
        Dim box As Control = form.Controls(boxName)
        Assert.True(box.Focus(), boxName)
        box.Text = text
        form.btnCalculate.Focus()
    End Sub

    ''' <summary>
    ''' The example of Help > Step by Step: B is twice A, C twice B, and C is ac times A.
    ''' </summary>
    Friend Sub EnterExample(ByVal form As Form_AHP, ByVal ac As String)
        Enter(form, "txtFeature1", "A")
        Enter(form, "txtFeature2", "B")
        Enter(form, "txtFeature3", "C")
        Enter(form, "txtW1_2", "2")
        Enter(form, "txtW2_3", "2")
        Enter(form, "txtW1_3", ac)
    End Sub

    Friend Function Field(ByVal form As Form_AHP, ByVal name As String) As Object
        Return GetType(Form_AHP).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Friend Sub AnswerNextFileDialog(ByVal path As String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.Modal Then
                        timer.Stop()
                        For Each box As ComboBox In dialog.Controls.OfType(Of ComboBox)()
                            If box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = path
                        Next
                        CType(dialog.AcceptButton, Button).PerformClick()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

End Module
