''' <summary>
''' Checks licence start-up: the stored lock number, key entry, and the cases that leave the program
''' locked. ActivationKeys reads or creates the hidden file beside the data files and sets
''' SoftwareBits2 and KeyExpiryDate. A locked result shows as bits 0 and the early expiry the
''' asserts compare. FreshLicence runs first in each test, so every test starts without a hidden
''' file.
''' </summary>
Public Class LicenceTests
    Private ReadOnly Property HiddenFile As String
        Get
            Return Path.Combine(FilesDir, ".jallelix")
        End Get
    End Property

    ' A fresh start: fresh data files and no hidden file.
    Private Sub FreshLicence()
        FreshFiles()
        File.Delete(HiddenFile)
        ' ActivationKeys runs without a hidden file, so it makes a lock number and writes the file
        ' that the tests then read.
        ActivationKeys()
    End Sub

    <Fact>
    Public Sub DialogShowsTheSameStoredLockNumber()
        FreshLicence()
        Dim frm As New frmActivationKeys
        frm.Show()
        Assert.Contains("25.1.0.0", frm.Text)
        Dim strLock As String = frm.txtLockNumber.Text
        ' The lock number is W0 and eight digits; the hidden file holds it without the W0, as the
        ' Substring(2) check below shows.
        Assert.Matches("^W0\d{8}$", strLock)
        frm.Close()
        frm = New frmActivationKeys
        frm.Show()
        Assert.Equal(strLock, frm.txtLockNumber.Text)
        Assert.Contains(strLock.Substring(2), File.ReadAllText(HiddenFile))

        Dim e As New KeyPressEventArgs("a"c)
        ' Raise calls the protected OnKeyPress, so the box's handler sees the key as if it were
        ' typed: letters are marked handled and dropped, while digits pass.
        Raise(frm.txtActKey, "OnKeyPress", e)
        Assert.True(e.Handled)
        e = New KeyPressEventArgs("7"c)
        Raise(frm.txtActKey, "OnKeyPress", e)
        Assert.False(e.Handled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ShortOrWrongKeyIsRefused()
        FreshLicence()
        Dim frm As New frmActivationKeys
        frm.Show()
        Dim strHidden As String = File.ReadAllText(HiddenFile)

        frm.txtActKey.Text = "0212027"
        Assert.Contains("Not A Complete Activation Key", Answering(Sub() frm.cmdOK.PerformClick()).Single())

        frm.txtActKey.Text = "0212099123100000"
        ' Sixteen digits pass the length check but fail the lock check; after either refusal the
        ' form stays open, and the bits, expiry and hidden file are unchanged.
        Assert.Contains("not valid for your lock number", Answering(Sub() frm.cmdOK.PerformClick()).Single())
        Assert.True(frm.Visible)
        Assert.Equal(DialogResult.None, frm.DialogResult)
        Assert.Equal(0, SoftwareBits2)
        Assert.Equal("2000-01-01", KeyExpiryDate)
        Assert.Equal(strHidden, File.ReadAllText(HiddenFile))
        frm.Close()
    End Sub

    <Fact>
    Public Sub AltRResetsTheLockNumber()
        FreshLicence()
        Dim frm As New frmActivationKeys
        frm.Show()
        Dim strOld As String = frm.txtLockNumber.Text
        Dim lstSeen As List(Of String) = Answering(Sub() Raise(frm.txtActKey, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.R)))
        Assert.StartsWith("Reset Lock Number", lstSeen.Single())
        ' After the reset, GenerateLockNumber gives the new number, which the label shows and a
        ' new dialog shows with W0 in front.
        Dim strNew As String = GenerateLockNumber()
        Assert.Contains(strNew, frm.lblLockNumber.Text)
        frm.Close()
        frm = New frmActivationKeys
        frm.Show()
        Assert.Equal("W0" & strNew, frm.txtLockNumber.Text)
        Assert.NotEqual(strOld, frm.txtLockNumber.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub NoKeyWrongKeyOrDeactivatedOpensNothing()
        FreshLicence()
        Assert.Equal(0, SoftwareBits2)
        Assert.True(Date.Now >= CDate(KeyExpiryDate))

        ' A stored key that was not made for this lock number.
        Dim strLines() As String = File.ReadAllLines(HiddenFile)
        ' The second line of the hidden file holds the key; it is replaced with one made for
        ' another lock number.
        strLines(1) = "0212099123100000"
        ' WriteAllLines throws on a hidden or read-only file, so the attributes are cleared first.
        File.SetAttributes(HiddenFile, FileAttributes.Normal)
        File.WriteAllLines(HiddenFile, strLines)
        ' Setting the bits non-zero beforehand shows that ActivationKeys really clears them.
        SoftwareBits2 = 21
        ActivationKeys()
        Assert.Equal(0, SoftwareBits2)
        Assert.Equal("2000-01-01", KeyExpiryDate)

        ' A Deactivated row also makes ActivationKeys leave the bits at 0.
        Query("Security.mdb", "UPDATE tblDeactivated SET Deactivated = 1")
        SoftwareBits2 = 21
        ActivationKeys()
        Assert.Equal(0, SoftwareBits2)
    End Sub
End Class
