Imports System.Windows.Forms
Imports Alrelio.Sample.Windev0612
Imports Xunit

Public Class NestCatchTest

    <Fact>
    Public Sub ExceptionButtonListsNestedCatch()
        Using form As New NestCatch()
            form.Show()
            Dim button = CType(form.Controls("Exception_Button"), Button)
            Dim list = CType(form.Controls("Result_ListBox"), ListBox)

            button.PerformClick()

            ' The click should log seven lines: start and end markers for two nested levels around
            ' one caught division by zero. The message is built from a new DivideByZeroException
            ' so the check matches the runtime's localized text.
            Dim expected = {
                "---nestLevel1 START",
                "---nestLevel2 START",
                "Class" & vbTab & "⇒NestCatch",
                "Procedure" & vbTab & "⇒nestLevel2",
                "message" & vbTab & "⇒" & New DivideByZeroException().Message,
                "---nestLevel2 END",
                "---nestLevel1 END"}
            Assert.Equal(expected, list.Items.Cast(Of String)())

            ' A second click must append another seven lines rather than clear the list, giving
            ' fourteen items.
            button.PerformClick()
            Assert.Equal(expected.Concat(expected), list.Items.Cast(Of String)())
        End Using
    End Sub
End Class
