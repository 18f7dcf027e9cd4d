''' <summary>
''' Tests the Register dialog's key check. A key that is not 20 characters long is refused at once.
''' A 20-character key is saved together with this computer's key and then checked with the license
''' server, which the tests cannot reach, so the program stays unlicensed.
''' </summary>
Public Class RegisterTests
    Private Const Invalid = "The license key you entered is invalid. Please check again."

    <Fact>
    Public Sub RegisterOpensUnlicensedAndCancelCloses()
        Dim form = Shown(New Register())
        Assert.True(form.TextEdit1.Visible AndAlso form.SimpleButton2.Visible AndAlso form.HyperlinkLabelControl1.Visible)
        ' While unlicensed, the form hides SimpleButton1 and LabelControl4.
        Assert.False(form.SimpleButton1.Visible OrElse form.LabelControl4.Visible)
        form.SimpleButton3.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub CheckRejectsAKeyThatIsNot20Characters()
        Dim form = Shown(New Register())
        form.TextEdit1.Text = "ABCD-EFGH"
        Assert.Contains(Invalid, Assert.Single(Answer(Sub() form.SimpleButton2.PerformClick())))
        form.Close()
    End Sub

    <Fact>
    Public Sub CheckWith20CharactersSavesTheComputerKeyAndStaysUnlicensed()
        ' Values saved by an earlier run must not satisfy the assertions below.
        Dim before As New My.Settings With {.lickey = "", .mainllkey = ""}
        before.Save()
        Dim form = Shown(New Register())
        form.TextEdit1.Text = "ABCD-EFGH-IJKL-MNOPQ"
        Dim messages = Answer(Sub() form.SimpleButton2.PerformClick())
        ' The first dialog comes after the key is saved, and only the second one reports the key
        ' as invalid.
        Assert.Equal(2, messages.Count)
        Assert.DoesNotContain(Invalid, messages(0))
        Assert.Contains(Invalid, messages(1))
        Dim saved As New My.Settings
        Assert.Equal("ABCD-EFGH-IJKL-MNOPQ", saved.lickey)
        Assert.NotEmpty(saved.mainllkey)
        Assert.Equal(form.getcomputerkey(), saved.mainllkey)
        ' A saved key still does not license the program while the server check fails.
        Assert.False(CheckLicense.Checklicense())
        form.Close()
    End Sub

    <Fact>
    Public Sub LicenceValidityIsRefusedWhenTheServerCannotBeReached()
        Assert.False(CheckLicense.checklicensevalidity("ABCD-EFGH-IJKL-MNOPQ", "computer"))
        ' httpsuccess being false shows that the refusal came from the failed request, not from
        ' the key itself.
        Assert.False(CheckLicense.httpsuccess)
    End Sub
End Class
