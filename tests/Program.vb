' The forms share one set of default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Program
    ''' <summary>
    ''' The program's own forms (My.Forms), with the main form shown so that its data is loaded.
    ''' </summary>
    Function Forms() As Combiner.My.MyProject.MyForms
        Combiner.My.MyProject.Forms.frmMain.Show()
        Return Combiner.My.MyProject.Forms
    End Function

    Function P(ByVal name As String) As Persona
        Return Forms.frmMain.Personas.GetPersonaByName(name)
    End Function

    Function Names(ByVal personas As IEnumerable(Of Persona)) As String
        Return String.Join(", ", personas.Select(Function(x) x.Name))
    End Function
End Module
