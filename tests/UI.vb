Imports System.Windows.Forms

''' <summary>
''' Drives the program's forms from a test: the timer runs on the test's own thread, so it keeps
''' ticking inside the modal loop of a dialog that the program opens.
''' </summary>
Friend Module UI

    ''' <summary>
    ''' Runs act once on the first visible form of type T that opens and is ready; disposing the
    ''' timer that it returns gives up waiting.
    ''' </summary>
    Function WhenShown(Of T As Form)(ByVal act As Action(Of T), Optional ByVal ready As Func(Of T, Boolean) = Nothing) As Timer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible AndAlso (ready Is Nothing OrElse ready(DirectCast(f, T))) Then
                                           timer.Stop()
                                           act(DirectCast(f, T))
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>The text of a message box: Mono's MessageBox form keeps it in a private field.</summary>
    Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function

End Module
