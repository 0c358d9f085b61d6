''' <summary>
''' A help window whose button closes it. On load it takes its button caption and title from
''' controls on mainForm, so they carry whatever wording mainForm has, and it fills the text box
''' with fixed usage notes for the main window, the groups window and the menus. Licence inherits
''' this window and sets its own title and text in its Load handler.
''' </summary>
Public Class Instructions

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Instructions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The same mainForm caption labels the close buttons of the other small windows too.
        Button1.Text = mainForm.buttona1.Text
        Me.Text = mainForm.Titlea9.Text
        ' The notes are a literal, so they stay in English whatever language is chosen. A doubled
        ' vbCrLf leaves a blank line between sections.
        TextBox1.Text = "MAIN WINDOW" & vbCrLf & _
            "Type part of a first name or surname in the search box and press Enter or click Search." & vbCrLf & _
            "Choose a group in the group list and click Search (or press Enter in the search box) to see only its contacts; All shows everyone." & vbCrLf & _
            "Reset clears the search and shows all contacts again." & vbCrLf & _
            "Click a contact in the list to see its details." & vbCrLf & _
            "Add makes a new contact. Edit changes the contact shown. Delete removes it after you say Yes." & vbCrLf & _
            "Email opens your mail program with the contact's address." & vbCrLf & _
            "Customise changes the colours and the font." & vbCrLf & _
            "The advanced search link opens a window to search by more details." & vbCrLf & vbCrLf & _
            "GROUPS WINDOW (Groups > Manage groups)" & vbCrLf & _
            "Add makes a new group, Edit renames the chosen group and Delete removes it." & vbCrLf & _
            "A group that a contact still uses cannot be deleted." & vbCrLf & vbCrLf & _
            "MENUS" & vbCrLf & _
            "File: make a new empty database, load a database, back up the database, export the contacts to a text file or to Excel, exit." & vbCrLf & _
            "Record: edit, add or delete the contact shown, preview it for printing, sort the list." & vbCrLf & _
            "Options: customise colours and font, turn tooltips on or off, choose the language (it changes after a restart)." & vbCrLf & _
            "About: program version, website, donations." & vbCrLf & _
            "Help: these instructions and the licence."
    End Sub

End Class
