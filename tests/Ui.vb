Imports Xunit

' Mono's Windows Forms crashes when forms are made on several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    ' Presses a shown form's button as a click would.
    Sub Press(ByVal form As Form, ByVal name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub
End Module
