''' <summary>
''' Checks that the shared main form instance, once built, holds every expected page in its main tab
''' control, gathering the page names first so each expected name is found by Contains.
''' </summary>
Public Class BuildTests
    <Fact>
    Public Sub MainFormIsBuiltWithItsTabPages()
        Dim form As MainForm = MainForm.DefInstance
        Dim names As New List(Of String)
        For Each page As TabPage In form.tabmain.TabPages
            names.Add(page.Name)
        Next
        For Each name As String In {"Tabunits", "Tabequations", "Tabchemical", "Tabdatafiles", "Tabinfocharts", "Tabextprograms", "tabmediaweb", "TabWebPage", "tabcalculator", "tabprosim", "tabchemdesigner", "TabPgraphs", "tabperiodic"}
            Assert.Contains(name, names)
        Next
    End Sub
End Class
