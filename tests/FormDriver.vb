Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

' The forms share one display and one list of open forms, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms from the tests. Each test runs on a new STA thread: My.Forms keeps its
''' default instances per thread, so every test starts on new forms, as the program does.
''' </summary>
Friend Module FormDriver
    Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.IsBackground = True
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        Assert.True(worker.Join(60000), "The test's window thread did not end.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Shows the main form, as the program does at start.</summary>
    Function StartMain() As Form3
        My.MyProject.Forms.Form3.Show()
        Application.DoEvents()
        Return My.MyProject.Forms.Form3
    End Function

    ''' <summary>
    ''' Each entry is "name=value" for a box, or the name of a radio button to check.
    ''' </summary>
    Sub Fill(ByVal form As Form, ByVal ParamArray entries() As String)
        For Each entry As String In entries
            Dim parts() As String = entry.Split("="c)
            Dim target As Control = form.Controls.Find(parts(0), True).Single()
            If TypeOf target Is RadioButton Then
                CType(target, RadioButton).Checked = True
            ElseIf TypeOf target Is NumericUpDown Then
                CType(target, NumericUpDown).Value = CDec(parts(1))
            Else
                target.Text = parts(1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button and returns the text of the message box that the click shows, after
    ''' closing it, or Nothing when none is shown.
    ''' </summary>
    Function ClickForMessage(ByVal button As Button) As String
        Dim message As String = Nothing
        Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open.GetType().Name = "MessageBoxForm" Then
                                            closer.Stop()
                                            message = CStr(open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open))
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        button.PerformClick()
        closer.Dispose()
        Return message
    End Function

    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The 14 rating labels, in the order of the Cotes line.</summary>
    Function Ratings(ByVal main As Form3) As String
        Return String.Join(" ", {main.LabelCK, main.labelfg, main.LabelDI, main.LabelST, main.LabelEN, main.LabelDU, main.LabelPH,
                                 main.LabelFO, main.LabelPA, main.LabelSC, main.LabelDF, main.LabelPS, main.LabelEX, main.LabelLD}.Select(Function(l) l.Text))
    End Function
End Module
