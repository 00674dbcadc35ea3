Friend Module ModalWindow
    ' Clicks the item through PerformClick and closes the modal window that the click opens, as a
    ' person would; returns that window.
    Function ClickAndClose(ByVal item As Object) As Form
        Dim opened As Form = Nothing
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    opened = Application.OpenForms(Application.OpenForms.Count - 1)
                                    opened.Close()
                                End Sub
        closer.Start()
        item.PerformClick()
        closer.Dispose()
        Return opened
    End Function
End Module
