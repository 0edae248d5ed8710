<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Runs a click that opens a modal window, and closes that window once it shows.</summary>
Module Modal
    ''' <summary>
    ''' Returns the title of the modal window the click opened, Nothing if none. The window is handed to
    ''' seen, which closes it, else it is closed here.
    ''' </summary>
    Function CloseModal(ByVal click As Action, Optional ByVal seen As Action(Of Form) = Nothing) As String
        Dim title As String = Nothing
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim top As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                If Not top.Modal Then Return
                timer.Stop()
                title = top.Text
                If seen Is Nothing Then top.Close() Else seen(top)
            End Sub
        timer.Start()
        click()
        timer.Dispose()
        Return title
    End Function
End Module
