''' <summary>
''' Runs a handler that ends in MsgBox, closing every other open form (the dialog) from a timer.
''' </summary>
Public Module MsgBoxCloser
    Public Sub CloseMsgBoxDuring(ByVal underTest As Form, ByVal handler As Action)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open IsNot underTest Then
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            handler()
        Finally
            closer.Dispose()
        End Try
    End Sub
End Module
