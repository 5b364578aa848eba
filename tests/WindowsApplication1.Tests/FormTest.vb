<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: reaches the forms through the program's own My.Forms default instances,
''' as its code does, and pumps the message loop so that the forms' timers tick.
''' </summary>
Public MustInherit Class FormTest

    Friend Shared ReadOnly Property Forms As Global.WindowsApplication1.My.MyProject.MyForms
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Disposes the default instances left by an earlier test, so each test starts on new forms.
    ''' </summary>
    Protected Shared Sub NewForms()
        Forms.Config = Nothing
        Forms.FormEditor = Nothing
        Forms.FormEditorHand = Nothing
        Forms.Handling = Nothing
    End Sub

    Protected Shared Sub Pump(ByVal Milliseconds As Integer)
        Dim Watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do While Watch.ElapsedMilliseconds < Milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Class
