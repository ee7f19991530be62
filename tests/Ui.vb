''' <summary>
''' What the tests share: the program's own default forms, and the mouse's events raised through
''' the controls' protected On... methods, as the mouse raises them. All form tests run in one
''' collection, one at a time.
''' </summary>
<CollectionDefinition("Forms", DisableParallelization:=True)>
Public Module Ui

    Friend ReadOnly Property Forms As Decrypter_Online_Version_Redusida_FOR_Calletia.My.MyProject.MyForms
        Get
            Return Decrypter_Online_Version_Redusida_FOR_Calletia.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(target, New Object() {args})
    End Sub

    ''' <summary>
    ''' Runs the message loop until done() holds, for five seconds at most.
    ''' </summary>
    Friend Sub Pump(ByVal done As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(5)
        While Not done() AndAlso DateTime.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module
