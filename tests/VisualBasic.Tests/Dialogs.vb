Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal windows that the code under test opens, so that a test goes through a
''' message box or a file dialog without blocking on it.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs the action and hands the first modal window that it opens to answer.
    ''' </summary>
    Public Sub Answer(action As Action, answer As Action(Of Form))
        Dim timer As New Timer() With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If dialog.Modal Then
                        timer.Stop()
                        answer(dialog)
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the message box that the action shows, and gives its caption and text.
    ''' </summary>
    Public Function MessageBoxOf(action As Action) As (Caption As String, Text As String)
        Dim shown As (Caption As String, Text As String) = (Nothing, Nothing)
        Answer(action,
               Sub(box)
                   ' Mono's message box keeps the prompt in this field.
                   Dim field = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                   shown = (box.Text, CStr(field?.GetValue(box)))
                   box.Close()
               End Sub)
        Return shown
    End Function

    ''' <summary>
    ''' Answers the file dialog that the action opens with the path and, when given, the filter.
    ''' </summary>
    Public Sub ChooseFile(action As Action, path As String, Optional filterIndex As Integer = 0)
        Answer(action,
               Sub(dialog)
                   ' Mono's file dialog lists its file type box before its file name box.
                   Dim boxes = dialog.Controls.OfType(Of ComboBox)().Where(Function(box) box.GetType() Is GetType(ComboBox)).ToList()
                   If filterIndex > 0 Then boxes(0).SelectedIndex = filterIndex - 1
                   boxes(1).Text = path
                   CType(dialog.AcceptButton, Button).PerformClick()
               End Sub)
    End Sub
End Module
