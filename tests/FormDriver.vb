Module FormDriver

    ''' <summary>
    ''' Finds a control of the form by its designer name, at any depth.
    ''' </summary>
    Function FindControl(ByVal form As Form, ByVal name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Runs the action, closing each MessageBox it shows; True when one came.
    ''' </summary>
    Function ShowsMessageBox(ByVal action As Action) As Boolean
        Dim shown As Boolean = False
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                            If open.GetType().Name.Contains("MessageBox") Then
                                                open.Close()
                                                shown = True
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return shown
    End Function

End Module
