''' <summary>
''' Checks the contact windows reached from the main window: adding, editing, the advanced search,
''' the field colour customising and the email button. Each test runs inside RunUi on a thread of
''' its own and opens the main window on a freshly seeded database through OpenMain. It queues its
''' answers with Answer before the click that opens a modal window, then checks the main window's
''' fields and list and the database rows. Queued steps are used up one per modal window that comes
''' to the top, so the order of the Answer arguments must match the order in which the windows
''' appear.
''' </summary>
Public Class ContactWindowsTests

    <Fact>
    Sub AnAddedContactIsListedWithItsGroupAndANamelessOneIsRefused()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' The first step presses Insert on the still empty form, and the message that
                  ' follows is answered with OK. Only the third step, which runs on the same form
                  ' once it is back on top, fills in the fields and submits.
                  Answer(Click("Insert"), Click("OK"),
                         Sub(f)
                             Dim add = DirectCast(f, newrecordForm)
                             add.txtFirstName.Text = "Zoe"
                             add.txtSurname.Text = "Quinn"
                             add.txtPhone1.Text = "555-7777"
                             ' Index 1 is the second group in the form's list, which the main
                             ' window later shows as WORK.
                             add.ComboBox.SelectedIndex = 1
                             Click("Insert")(f)
                         End Sub)
                  main.btnAddNew.PerformClick()
                  ' Exactly one recorded message, the refusal, shows that the valid insert raised
                  ' none.
                  Assert.Equal({main.infobox14.Text}, Messages)
                  ' The new contact comes last because NewBook set the order to ID ascending.
                  Assert.Equal({"Ann Lee", "Bob Adams", "Al Leeds", "Zoe Quinn"}, Items(main.searchList))
                  main.searchList.SelectedIndex = 3
                  ' Address1 was left empty on the form, yet it comes back as a single space, like
                  ' the blank columns of the seeded rows.
                  Assert.Equal({"Zoe", "Quinn", "555-7777", " ", "WORK"}, {main.txtFirstName.Text, main.txtSurname.Text, main.txtPhone1.Text, main.txtAddress1.Text, main.txtGroup.Text})
              End Sub)
    End Sub

    <Fact>
    Sub EditSavesTheShownContactAndOpensOnTheNextOne()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' Selecting the first row loads contact 1, and the edit form opens prefilled
                  ' from it, as the check inside the step confirms.
                  main.searchList.SelectedIndex = 0
                  Answer(Sub(f)
                             Dim edit = DirectCast(f, editrecordForm)
                             Assert.Equal({"Ann", "FRIENDS"}, {edit.txtFirstName.Text, edit.ComboBox.Text})
                             edit.txtSurname.Text = "Lane"
                             ' Moving the contact from FRIENDS to WORK should change groupidd from
                             ' 1 to 2, both in the window and in the row.
                             edit.ComboBox.SelectedIndex = 1
                             Click("Edit")(f)
                         End Sub)
                  main.btnEdit.PerformClick()
                  Assert.Equal({"Ann", "Lane", "1 High St", "WORK", "2", "1"}, {main.txtFirstName.Text, main.txtSurname.Text, main.txtAddress1.Text, main.txtGroup.Text, main.GroupID.Text, main.ID.Text})
                  ' Query joins each row's columns with "|", so the saved row must read exactly as
                  ' one string.
                  Assert.Equal({"1|Ann|Lane|1 High St|2"}, Query(addressbook1.My.Settings.db, "SELECT ID, FirstName, Surname, Address1, groupidd FROM tblContacts WHERE ID = 1"))
                  ' Reselecting shows that the list itself was reloaded with the new surname.
                  main.searchList.SelectedIndex = 0
                  Assert.Equal({"Ann Lane", "WORK"}, {Items(main.searchList)(0), main.txtGroup.Text})
                  main.searchList.SelectedIndex = 1
                  Answer(Sub(f)
                             Assert.Equal("Bob", DirectCast(f, editrecordForm).txtFirstName.Text)
                             Click("Close")(f)
                         End Sub)
                  ' The Edit menu item opens on the contact that is currently selected, here the
                  ' second one, and Close leaves without saving.
                  main.EditToolStripMenuItem.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Sub AdvancedSearchFindsOtherFieldsAndShowsThePickedContact()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Answer(Sub(f)
                             Dim search = DirectCast(f, advsearchform)
                             ' The term matches only an email address and no name, so the single
                             ' hit shows that fields other than the name are searched.
                             search.txtFind.Text = "example.org"
                             search.btnFind.PerformClick()
                             Assert.Equal({"Al Leeds"}, Items(search.resultList))
                             search.resultList.SelectedIndex = 0
                             Click("Close")(f)
                         End Sub)
                  ' LinkLabel has no PerformClick, so its protected OnLinkClicked is invoked
                  ' through reflection with the first link, as a real click would do.
                  GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                      .Invoke(main.LinkLabel1, {New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0))})
                  ' The contact picked in the search window, ID 3 in group 1, is loaded into the
                  ' main window once the search window closes.
                  Assert.Equal({"Al", "Leeds", "3", "1", "FRIENDS"}, {main.txtFirstName.Text, main.txtSurname.Text, main.ID.Text, main.GroupID.Text, main.txtGroup.Text})
              End Sub)
    End Sub

    <Fact>
    Sub ACustomisedFieldColourReachesTheMainWindow()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' The first step presses the field-background button, the second sets the colour
                  ' on the dialog object before pressing OK, and the third closes the customise
                  ' window.
                  Answer(Sub(f) DirectCast(f, customiseForm).btnfback.PerformClick(),
                         Sub(f)
                             addressbook1.My.Forms.customiseForm.ColorDialog1.Color = Drawing.Color.Red
                             Click("OK")(f)
                         End Sub,
                         Click("Close"))
                  main.custBtn.PerformClick()
                  Assert.Equal(Drawing.Color.Red.ToArgb(), main.txtFirstName.BackColor.ToArgb())
                  ' Only the background follows the choice; the list's text colour stays black.
                  Assert.Equal(Drawing.Color.Black.ToArgb(), main.searchList.ForeColor.ToArgb())
                  ' The fback setting is put back to white so that the red does not carry into
                  ' later tests, which read the same settings.
                  addressbook1.My.Settings.fback = Drawing.Color.White
              End Sub)
    End Sub

    <Fact>
    Sub TheEmailButtonHandsOnTheShownAddressOnly()
        RunUi(Sub()
                  Dim main = OpenMain()
                  ' BrowserLog puts a stub opener first on PATH, and the stub writes each address
                  ' it is handed to the log.
                  Dim log As String = BrowserLog()
                  main.searchList.SelectedIndex = 1
                  ' The second contact's email is a single space, so Email shows a message and
                  ' should open nothing.
                  Answer(Click("OK"))
                  main.emailBtn.PerformClick()
                  main.searchList.SelectedIndex = 0
                  main.emailBtn.PerformClick()
                  Assert.Equal({main.infobox6.Text}, Messages)
                  ' Opened waits until the log holds one line; a single mailto line shows that the
                  ' blank address was never passed on.
                  Assert.Equal({"mailto:ann@example.com"}, Opened(log, 1))
              End Sub)
    End Sub
End Class
