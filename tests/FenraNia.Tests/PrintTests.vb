Imports System.Drawing.Printing

Public Class PrintTests

    <Fact>
    Public Sub PrintPreviewShowsEveryRecipeWithItsFields()
        Using oCloser As New MessageCloser
            Dim oMain As MainHarness = StartMain(oCloser, SampleProject())
            Dim oLines As Collection = Nothing
            Dim iPages As Integer = 0
            WithModal(Sub() oMain.mnuMain_PrintProject.PerformClick(),
                      Sub(oDialog)
                          Dim oDocument As PrintDocument = CType(oDialog, frmPrint).Document
                          ' The preview controller renders pages to images rather than a printer,
                          ' so Print runs without one.
                          oDocument.PrintController = New PreviewPrintController
                          AddHandler oDocument.PrintPage, Sub(s, e) iPages += 1
                          oDocument.Print()
                          ' coLines is the dialog's private list of text lines built for printing;
                          ' joined with | it shows their layout.
                          oLines = CType(GetType(frmPrint).GetField("coLines", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(oDialog), Collection)
                      End Sub)
            Assert.Equal(1, iPages)
            Dim sText As String = String.Join("|", oLines.Cast(Of String)())
            ' Each recipe starts with its number, three spaces and its name. Its description
            ' follows, indented four spaces, and each field is indented eight as name, two spaces,
            ' value and unit.
            Assert.Contains("1   Mixer|    Mixing steel|        Speed:  100 rpm|        Temperature:  20 C", sText)
            Assert.Contains("3   Mixer fast", sText)
            oMain.Dispose()
        End Using
    End Sub

End Class
