''' <summary>
''' Tests the Add Account dialog against a fresh copy of the account store: each test first calls
''' FreshAccountStore, so Table1 starts empty. It then drives the form through the Ui helpers
''' Filled, Shown and Answer, and checks both the dialogs that Answer collected and the rows read
''' back with Query. The saving tests also check the rows the main window's TreeList2 gains, and the
''' Get Settings tests check which server fields a lookup by address fills in.
''' </summary>
Public Class AccountStoreTests
    <Fact>
    Public Sub OpenListsTheStoredAccounts()
        Dim store = FreshAccountStore()
        ' The nine values go into Table1 by position, in the table's own column order.
        StoreAccount(store, "carol@mailhost.test", "x", "imap.mailhost.test", "993", "True", "False", "mailhost.test", "Plain", "All Folders")
        Dim form = Shown(New AddAccount())
        ' The list of accounts is filled from the store when the form opens, while the text stays
        ' empty, so no account is preselected.
        Assert.Equal({"carol@mailhost.test"}, form.LookUpEdit1.Items.Cast(Of Object)().Select(Function(item) form.LookUpEdit1.GetItemText(item)))
        Assert.Equal("", form.LookUpEdit1.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub AddAccountSavesOneRowListsItAndCloses()
        Dim store = FreshAccountStore()
        Dim main = Shown(My.Forms.Form1)
        ' Form1 is the shared default instance and may already list rows from earlier tests, so
        ' the new node is found by this count, not at index 0.
        Dim listed = main.TreeList2.Items.Count
        Dim form = Filled("bob@mailhost.test", "bob-pass", 993, ssl:=True)
        form.ToggleSwitch1.IsOn = True
        For Each folder In {"INBOX", "Sent", "Archive"}
            form.CheckedListBoxControl1.Items.Add(folder)
        Next
        ' Only INBOX and Sent are checked, so the saved folder list must be "INBOX,Sent", in list
        ' order with Archive left out.
        form.CheckedListBoxControl1.SetItemChecked(0, True)
        form.CheckedListBoxControl1.SetItemChecked(1, True)
        ' A save that succeeds opens no dialog at all and closes the form.
        Assert.Empty(Answer(Sub() form.SimpleButton2.PerformClick()))
        Assert.True(form.IsDisposed)

        Dim row = Assert.Single(Query(store, "SELECT * FROM Table1").Cast(Of DataRow)())
        ' The password is not stored as typed; the list node below shows the stored value, not the
        ' typed one.
        Assert.NotEqual("bob-pass", row("AccPass"))
        Assert.Equal({"bob@mailhost.test", Server, "993", "True", "False", "mailhost.test", "Plain", "INBOX,Sent"},
                     {row("AccName"), row("Popserver"), row("Popport"), row("EnableSSL"), row("EnableTLS"), row("Custom1"), row("Custom2"), row("Custom3")})
        Dim node = main.TreeList2.Items(listed)
        ' The node has 11 cells, and its order differs from the table's: the folders come before
        ' "Plain", and two "0" cells and "IMAP" (port 993) sit in between.
        Assert.Equal({"bob@mailhost.test", Server, "993", CStr(row("AccPass")), "True", "False", "0", "0", "IMAP", "INBOX,Sent", "Plain"},
                     node.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(cell) cell.Text))

        ' The same address again adds no second row but is listed again.
        Dim again = Filled("bob@mailhost.test", "bob-pass", 993, ssl:=True)
        Answer(Sub() again.SimpleButton2.PerformClick())
        Assert.Equal(1, Query(store, "SELECT * FROM Table1").Count)
        Assert.Equal(listed + 2, main.TreeList2.Items.Count)
        Assert.Equal("bob@mailhost.test", main.TreeList2.Items(listed + 1).Text)
    End Sub

    <Fact>
    Public Sub FoldersAreAllFoldersUnlessTheSwitchIsOnWithCheckedFolders()
        Dim store = FreshAccountStore()
        ' These clicks run without Answer, so each save must open no dialog, because nothing would
        ' close one. With the switch off, the checked INBOX is ignored.
        Dim switchOff = Filled("off@mailhost.test", "pw", 110)
        switchOff.CheckedListBoxControl1.Items.Add("INBOX")
        switchOff.CheckedListBoxControl1.SetItemChecked(0, True)
        switchOff.SimpleButton2.PerformClick()
        ' With the switch on but nothing checked, the folders also fall back to "All Folders".
        Dim noneChecked = Filled("none@mailhost.test", "pw", 110)
        noneChecked.ToggleSwitch1.IsOn = True
        noneChecked.CheckedListBoxControl1.Items.Add("INBOX")
        noneChecked.SimpleButton2.PerformClick()
        Assert.Equal({"All Folders", "All Folders"}, Query(store, "SELECT Custom3 FROM Table1").Cast(Of DataRow)().Select(Function(row) row(0)))
    End Sub

    <Fact>
    Public Sub AddAccountWithABlankFieldOrNoAtSignShowsItsErrorAndAddsNothing()
        Dim store = FreshAccountStore()
        Dim form = Filled("dan@mailhost.test", "pw", 143)
        form.TextEdit3.Text = ""
        ' A blank field is reported through the validation provider, not by a dialog, so Answer
        ' gets nothing and the form stays open.
        Assert.Empty(Answer(Sub() form.SimpleButton2.PerformClick()))
        Assert.Equal("Server name required.", form.DxValidationProvider1.GetError(form.TextEdit3))
        ' Only the emptied server field carries an error; the filled password field has none.
        Assert.Equal("", form.DxValidationProvider1.GetError(form.TextEdit2))
        Assert.False(form.IsDisposed)
        form.TextEdit3.Text = Server
        ' An address with no "@" passes the field checks but is refused by a message box.
        form.LookUpEdit1.Text = "dan"
        Assert.Contains("You must enter a valid account email.", Assert.Single(Answer(Sub() form.SimpleButton2.PerformClick())))
        Assert.False(form.IsDisposed)
        Assert.Equal(0, Query(store, "SELECT * FROM Table1").Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub GetSettingsLoadsByDomainThenByTheMxProvidersDomain()
        Dim store = FreshAccountStore()
        StoreAccount(store, "carol@mailhost.test", "x", "imap.mailhost.test", "993", "True", "False", "mailhost.test", "Plain", "All Folders")
        ' Open handles on the store are counted before the lookups; the same count afterwards
        ' shows that each Get Settings click releases what it opened.
        Dim held = OpenStoreFiles()
        ' dave's domain matches carol's stored row directly, while customer.test has no row of its
        ' own, so its settings must come through its MX provider's domain.
        For Each address In {"dave@mailhost.test", "erin@customer.test"}
            Dim form = Shown(New AddAccount())
            form.LookUpEdit1.Text = address
            Assert.Contains("Settings loaded.", Assert.Single(Answer(Sub() form.SimpleButton3.PerformClick())))
            Assert.Equal(held, OpenStoreFiles())
            ' The stored server, port 993, SSL on and TLS off are loaded into the fields, the port
            ' read from the spin box as "993".
            Assert.Equal({"imap.mailhost.test", "993", "True", "False"}, {form.TextEdit3.Text, CStr(form.SpinEdit1.Value), CStr(form.CheckEdit1.Checked), CStr(form.CheckEdit4.Checked)})
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub GetSettingsTellsWhenThereAreNoSettingsOrNoAddress()
        Dim store = FreshAccountStore()
        Dim form = Shown(New AddAccount())
        ' nomx.test has no stored row and no MX provider, so the lookup reports that no settings
        ' are available.
        form.LookUpEdit1.Text = "frank@nomx.test"
        Assert.Contains("Settings for this domain is not available.", Assert.Single(Answer(Sub() form.SimpleButton3.PerformClick())))
        form.LookUpEdit1.Text = "frank at nomx.test"
        Assert.Contains("You must enter a valid account email.", Assert.Single(Answer(Sub() form.SimpleButton3.PerformClick())))
        ' A provider found by MX with no stored settings leaves the fields as they are, silently.
        form.LookUpEdit1.Text = "frank@customer.test"
        Assert.Empty(Answer(Sub() form.SimpleButton3.PerformClick()))
        ' This form's server field was never filled, so an empty value shows that nothing was
        ' loaded.
        Assert.Equal("", form.TextEdit3.Text)
        form.Close()
    End Sub
End Class
