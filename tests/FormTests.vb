' Opens each window of the program and checks the rules its handlers keep.
Public Class FormTests
    ''' <summary>
    ''' Reads a private instance field by reflection. GetField returns Nothing when no field has
    ''' that name, so a renamed field makes GetValue throw instead of failing an assertion.
    ''' </summary>
    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(target)
    End Function

    <Fact>
    Public Sub EachWindowOpensWithItsDeclaredControls()
        Dim forms() As Form = {New frmBasicSearch, New frmCheckURL, New frmDSN, New frmGift, New frmImportURL,
            New frmIntManager, New frmKeywordSearch, New frmLiveUpdate, New frmPageDel, New frmPageFilter,
            New frmRecommend, New frmSearchPara, New frmShowSearchLog, New frmSiteStat, New frmTaskGen, New frmTaskRun}
        For Each f As Form In forms
            f.Show()
            ' DeclaredOnly skips the fields inherited from Form, and the Where keeps only fields
            ' whose type is a Control.
            Dim declared = f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.DeclaredOnly).
                Where(Function(fi) GetType(Control).IsAssignableFrom(fi.FieldType))
            For Each fi In declared
                ' The leading underscore is trimmed because a WithEvents member's backing field
                ' carries one. Find searches all nested controls by Name and must return exactly
                ' one, so a missing or duplicated name fails with the form and field in the
                ' message.
                Assert.True(f.Controls.Find(fi.Name.TrimStart("_"c), True).Length = 1, f.Name & "." & fi.Name)
            Next
            Assert.False(String.IsNullOrEmpty(f.Text))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub BasicSearchEnablesStartWhenLoaded()
        Dim search As New frmBasicSearch
        ' The button is disabled first, so the assertion passes only if showing the form turns it
        ' back on.
        search.cmdStart.Enabled = False
        search.Show()
        Assert.True(search.cmdStart.Enabled)
        search.Close()
    End Sub

    <Fact>
    Public Sub EditingSettingsMarksThemChanged()
        Dim para As New frmSearchPara
        para.Show()
        ' The flag is False right after loading, so the text change below must be what sets it.
        Assert.False(Field(para, "ParaChanged"))
        para.txtPageLimit.Text = "100"
        Assert.True(Field(para, "ParaChanged"))
        para.Close()

        ' Each button gets a fresh window, so a flag set by one click cannot satisfy the next
        ' check.
        For Each button As String In {"cmdAdd1", "cmdDel1"}
            Dim filter As New frmPageFilter
            filter.Show()
            Assert.False(Field(filter, "blnChanged"))
            CType(filter.Controls.Find(button, True)(0), Button).PerformClick()
            Assert.True(Field(filter, "blnChanged"), button)
            filter.Close()
        Next
    End Sub
End Class
