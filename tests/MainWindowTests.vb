Imports System.Globalization

Public Class MainWindowTests

    <Fact>
    Sub StartListsContactsInTheSortOrderAndFillsTheGroupFilter()
        RunUi(Sub()
                  NewBook()
                  addressbook1.My.Settings.recordOrder = " Surname ASC"
                  Dim main As mainForm = addressbook1.My.Forms.mainForm
                  main.Show()
                  Assert.Equal({"Adams Bob", "Lee Ann", "Lee Cy"}, Items(main.searchList))
                  Assert.Equal({"All", "FRIENDS", "WORK"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  Assert.Equal(0, main.ComboBox.SelectedIndex)
              End Sub)
    End Sub

    <Fact>
    Sub EnterInTheSearchBoxSearchesByName()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.searchBox.Text = "lee"
                  Press(main.searchBox, Keys.Enter)
                  Assert.Equal({"Ann Lee", "Cy Lee"}, Items(main.searchList))
              End Sub)
    End Sub
End Class
