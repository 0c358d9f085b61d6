''' <summary>
''' Checks the group windows: adding, renaming and deleting groups, and refusing a group that is in
''' use, an empty name and a missing database file. The groups window is shown without being modal,
''' so its buttons are pressed directly, while the add and edit dialogs and the message boxes they
''' open are answered from the queue. Each change is checked both in the group list and in the main
''' window's group filter, which must follow it.
''' </summary>
Public Class GroupsTests

    <Fact>
    Sub GroupsAreAddedRenamedAndDeletedAndTheFiltersFollow()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim groups As groupsForm = addressbook1.My.Forms.groupsForm
                  groups.Show()
                  ' Each list item is the group's ID and name, separated by a space.
                  Assert.Equal({"1 FRIENDS", "2 WORK"}, Items(groups.GroupList))
                  Answer(Sub(f)
                             DirectCast(f, newgroupForm).txtGroupName.Text = "FAMILY"
                             Click("Insert")(f)
                         End Sub)
                  groups.btnAddNew.PerformClick()
                  Assert.Equal({"1 FRIENDS", "2 WORK", "3 FAMILY"}, Items(groups.GroupList))
                  ' The main window's filter is refreshed while it stays open, with "All" kept
                  ' first.
                  Assert.Equal({"All", "FRIENDS", "WORK", "FAMILY"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  ' Index 2 is the group just added, which has ID 3.
                  groups.GroupList.SelectedIndex = 2
                  Answer(Sub(f)
                             DirectCast(f, editGroup).txtGroupName.Text = "KIN"
                             Click("Edit")(f)
                         End Sub)
                  groups.btnUpdate.PerformClick()
                  Assert.Equal({"1 FRIENDS", "2 WORK", "3 KIN"}, Items(groups.GroupList))
                  Assert.Equal({"All", "FRIENDS", "WORK", "KIN"}, main.ComboBox.Items.Cast(Of String).ToArray())
                  groups.GroupList.SelectedIndex = 2
                  ' Yes confirms the deletion; group 3 has no contacts, so it is removed.
                  Answer(Click("Yes"))
                  groups.Button1.PerformClick()
                  Assert.Equal({"1 FRIENDS", "2 WORK"}, Items(groups.GroupList))
              End Sub)
    End Sub

    <Fact>
    Sub AGroupInUseAnEmptyNameAndAMissingDatabaseAreRefused()
        RunUi(Sub()
                  Dim main = OpenMain()
                  Dim groups As groupsForm = addressbook1.My.Forms.groupsForm
                  groups.Show()
                  ' Group 1 has contacts, so after the Yes its deletion is refused, which is the
                  ' second recorded message.
                  groups.GroupList.SelectedIndex = 0
                  Answer(Click("Yes"), Click("OK"))
                  groups.Button1.PerformClick()
                  Assert.Equal({main.infobox16.Text, main.infobox17.Text}, Messages)
                  ' Insert with an empty name is refused; OK answers the refusal and Close leaves
                  ' the dialog.
                  Answer(Click("Insert"), Click("OK"), Click("Close"))
                  groups.btnAddNew.PerformClick()
                  Answer(Sub(f)
                             DirectCast(f, editGroup).txtGroupName.Text = ""
                             Click("Edit")(f)
                         End Sub, Click("OK"), Click("Close"))
                  groups.btnUpdate.PerformClick()
                  ' Both empty-name attempts report the same infobox13 text.
                  Assert.Equal({main.infobox16.Text, main.infobox17.Text, main.infobox13.Text, main.infobox13.Text}, Messages)
                  ' The database is away while a group is added or renamed, and back when the error is answered.
                  Dim db As String = addressbook1.My.Settings.db
                  Dim back As Action(Of Form) = Sub(f)
                                                    File.Move(db & ".away", db)
                                                    Click("OK")(f)
                                                End Sub
                  ' With the file moved away the insert fails, and the back step puts the file
                  ' back before the error is answered, so later steps and the final query find it.
                  File.Move(db, db & ".away")
                  Answer(Sub(f)
                             DirectCast(f, newgroupForm).txtGroupName.Text = "FAMILY"
                             Click("Insert")(f)
                         End Sub, back)
                  groups.btnAddNew.PerformClick()
                  groups.GroupList.SelectedIndex = 0
                  File.Move(db, db & ".away")
                  Answer(Sub(f)
                             DirectCast(f, editGroup).txtGroupName.Text = "KIN"
                             Click("Edit")(f)
                         End Sub, back)
                  groups.btnUpdate.PerformClick()
                  ' After the four earlier messages, a failed add is reported with msgtext11 after
                  ' an "(error #16) " prefix, and a failed rename with msgtext9.
                  Assert.Equal({"(error #16) " & main.msgtext11.Text, main.msgtext9.Text}, Messages.Skip(4))
                  ' Neither the add nor the rename reached the database.
                  Assert.Equal({"1|FRIENDS", "2|WORK"}, Query(addressbook1.My.Settings.db, "SELECT ID, Name FROM Groups"))
              End Sub)
    End Sub
End Class
