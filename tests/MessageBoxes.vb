Imports System.Windows.Forms

' Application.OpenForms is shared by every thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs an action that may show the code's MsgBox, closes each box it shows and counts them, so
''' that no test waits on a modal box.
''' </summary>
Public Module MessageBoxes

    Public Function CloseShown(ByVal action As Action) As Integer
        Dim shown As Integer = 0
        Using timer As New Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms
                                           shown += 1
                                           box.Close()
                                           Exit For
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

End Module
