''' <summary>
''' Checks the main window on its own: the first listing and group filter, searching by name and by
''' group, reset, showing the picked contact, deleting, the sort menu items, tooltips, Exit and the
''' language choice. Most tests start from OpenMain, which seeds three contacts in two groups. The
''' sort order, tooltip and language choices are kept in settings, and a main window made later
''' reads them when it loads, which the tooltip and Greek tests rely on by building a second window.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub StartListsContactsInTheSortOrderAndFillsTheGroupFilter()
        RunUi(Sub()
                  NewBook()
                  ' The order is set after NewBook and before Show, so the first listing uses it;
                  ' sorted by surname, items read surname first.
                  addressbook1.My.Settings.recordOrder = " Surname ASC"
                  Dim main As mainForm = addressbook1.My.Forms.mainForm
                  main.Show()
                  Assert.Equal({"Adams Bob", "Lee Ann", "Leeds Al"}, Items(main.searchList))
                  Assert.Equal({"All", "FRIENDS", "WORK"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  ' The filter starts on "All", followed by the groups in ID order.
                  Assert.Equal(0, main.ComboBox.SelectedIndex)
              End Sub)
    End Sub

    <Fact>
    Sub EnterInTheSearchBoxSearchesByName()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.searchBox.Text = "LEE"
                  ' Press raises KeyDown through reflection. Enter runs the name search, and "LEE"
                  ' matches both Lee and Leeds whatever the case.
                  Press(main.searchBox, Keys.Enter)
                  Assert.Equal({"Ann Lee", "Al Leeds"}, Items(main.searchList))
              End Sub)
    End Sub

    <Fact>
    Sub TheGroupFilterListsThatGroupAloneAndWithTheName()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' Index 2 is WORK, which only the second contact belongs to.
                  main.ComboBox.SelectedIndex = 2
                  main.searchButton.PerformClick()
                  Assert.Equal({"Bob Adams"}, Items(main.searchList))
                  main.ComboBox.SelectedIndex = 1
                  ' Name and group combine: "AL" within FRIENDS leaves only contact 3.
                  main.searchBox.Text = "AL"
                  main.searchButton.PerformClick()
                  Assert.Equal({"Al Leeds"}, Items(main.searchList))
              End Sub)
    End Sub

    <Fact>
    Sub ResetClearsTheSearchAndListsEveryContact()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.searchBox.Text = "ADAMS"
                  main.ComboBox.SelectedIndex = 2
                  main.searchButton.PerformClick()
                  ' Reset empties the search box, lists every contact again and puts the filter
                  ' back on "All".
                  main.resetButton.PerformClick()
                  Assert.Equal("", main.searchBox.Text)
                  Assert.Equal({"Ann Lee", "Bob Adams", "Al Leeds"}, Items(main.searchList))
                  Assert.Equal({"All", "FRIENDS", "WORK"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  Assert.Equal(0, main.ComboBox.SelectedIndex)
              End Sub)
    End Sub

    <Fact>
    Sub PickingAContactShowsItsFieldsAndGroupNameAndNullColumnsEmpty()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' Twelve fields are read in a fixed order, ending with the ID and the group ID.
                  Dim shown = Function() {main.txtFirstName.Text, main.txtSurname.Text, main.txtAddress1.Text, main.txtAddress2.Text, main.txtPhone1.Text,
                                          main.txtPhone2.Text, main.txtPostcode.Text, main.txtEmail.Text, main.txtNotes.Text, main.txtGroup.Text, main.ID.Text, main.GroupID.Text}
                  main.searchList.SelectedIndex = 1
                  ' Index 1 is contact 2; its blank email shows as the single space it was stored
                  ' with.
                  Assert.Equal({"Bob", "Adams", "2 Low Rd", "Flat 3", "555-9876", "555-0000", "ZZ9 9ZZ", " ", "Colleague", "WORK", "2", "2"}, shown())
                  ' Only the names and the group are given, so the other columns of the new row
                  ' are NULL.
                  Query(addressbook1.My.Settings.db, "INSERT INTO tblContacts (FirstName, Surname, groupidd) VALUES ('Eve', 'Stone', 1)")
                  main.searchButton.PerformClick()
                  ' An error message, should one show, is answered and recorded.
                  Answer(Click("OK"))
                  ' After the search is rerun, the new row is the fourth item, with ID 4.
                  main.searchList.SelectedIndex = 3
                  Assert.Equal({"Eve", "Stone", "", "", "", "", "", "", "", "FRIENDS", "4", "1"}, shown())
                  ' No message means the NULL columns were shown as empty text without any error.
                  Assert.Empty(Messages)
              End Sub)
    End Sub

    <Fact>
    Sub DeleteAsksFirstAndNoKeepsTheContact()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim db As String = addressbook1.My.Settings.db
                  main.searchList.SelectedIndex = 0
                  ' No declines the deletion, and the program then reports that with infobox10.
                  Answer(Click("No"), Click("OK"))
                  main.btnDelete.PerformClick()
                  Assert.Equal({main.infobox2.Text, main.infobox10.Text}, Messages)
                  Assert.Equal(3, Query(db, "SELECT ID FROM tblContacts").Count)
                  ' Yes deletes at once, with no further message to answer.
                  Answer(Click("Yes"))
                  main.btnDelete.PerformClick()
                  Assert.Equal({"2", "3"}, Query(db, "SELECT ID FROM tblContacts"))
                  Assert.Equal({"Bob Adams", "Al Leeds"}, Items(main.searchList))
                  ' The ID field is cleared, so no contact counts as shown afterwards.
                  Assert.Equal("", main.ID.Text)
              End Sub)
    End Sub

    <Fact>
    Sub EditAndDeleteWithNoContactShownSayNothingIsSelected()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' Right after opening, nothing is selected, so both Edit and Delete show
                  ' infobox1.
                  Answer(Click("OK"), Click("OK"))
                  main.btnEdit.PerformClick()
                  main.btnDelete.PerformClick()
                  Assert.Equal({main.infobox1.Text, main.infobox1.Text}, Messages)
              End Sub)
    End Sub

    <Fact>
    Sub TheSortItemsOrderTheListAndCheckOneItem()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.LastNameToolStripMenuItem.PerformClick()
                  Assert.Equal({"Adams Bob", "Lee Ann", "Leeds Al"}, Items(main.searchList))
                  main.NameToolStripMenuItem.PerformClick()
                  Assert.Equal({"Al Leeds", "Ann Lee", "Bob Adams"}, Items(main.searchList))
                  ' Id2 orders by ID descending, which puts contact 3 first.
                  main.Id2ToolStripMenuItem.PerformClick()
                  Assert.Equal({"Al Leeds", "Bob Adams", "Ann Lee"}, Items(main.searchList))
                  ' Only the item chosen last stays checked.
                  Assert.Equal({False, False, False, True}, {main.IdToolStripMenuItem.Checked, main.NameToolStripMenuItem.Checked,
                                                            main.LastNameToolStripMenuItem.Checked, main.Id2ToolStripMenuItem.Checked})
                  main.IdToolStripMenuItem.PerformClick()
                  Assert.Equal({"Ann Lee", "Bob Adams", "Al Leeds"}, Items(main.searchList))
                  ' The stored order keeps its leading space, the same form NewBook uses.
                  Assert.Equal(" ID ASC", addressbook1.My.Settings.recordOrder)
              End Sub)
    End Sub

    <Fact>
    Sub TooltipsOffIsKeptWhenANewMainWindowLoads()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.OffToolStripMenuItem.PerformClick()
                  Assert.False(main.ToolTip1.Active)
                  ' A second main window reads the stored tooltip choice when it loads.
                  Dim again As New mainForm
                  again.Show()
                  Assert.False(again.ToolTip1.Active)
                  Assert.True(again.OffToolStripMenuItem.Checked)
                  again.OnToolStripMenuItem.PerformClick()
                  Assert.True(again.ToolTip1.Active)
                  ' Turning tooltips back on brings back the tooltip text taken from the
                  ' tooltiptext1 label.
                  Assert.Equal(again.tooltiptext1.Text, again.ToolTip1.GetToolTip(again.searchButton))
              End Sub)
    End Sub

    <Fact>
    Sub FileExitClosesTheMainWindow()
        RunUi(Sub()
                  Dim main = OpenMain()
                  main.ExitToolStripMenuItem.PerformClick()
                  Assert.True(main.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Sub GreekIsStoredAndAMainWindowMadeUnderItIsGreek()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Answer(Click("OK"))
                  main.GreekToolStripMenuItem.PerformClick()
                  Assert.Equal({main.infobox4.Text}, Messages)
                  Assert.True(main.GreekToolStripMenuItem.Checked And Not main.EnglishToolStripMenuItem.Checked)
                  ' Switching the UI culture to the stored one means the next window loads its
                  ' Greek resources; the window already open is not rebuilt.
                  addressbook1.My.Application.ChangeUICulture(addressbook1.My.Settings.Culture)
                  Dim greek As New mainForm
                  greek.Show()
                  Assert.Equal("&Προσθήκη", greek.btnAddNew.Text)
                  Assert.Equal("Ομάδες", greek.GroupBoxa6.Text)
                  Assert.True(greek.GreekToolStripMenuItem.Checked)
              End Sub)
    End Sub
End Class
