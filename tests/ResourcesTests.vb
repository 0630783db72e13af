''' <summary>
''' Checks the generated resource module in two ways: one test reads each static non-public property
''' by reflection and counts them, and the other compares two HTML fragments exactly, so line feeds
''' and quoted attributes are checked character by character.
''' </summary>
Public Class ResourcesTests

    Private Shared ReadOnly ResourceModule As Type = GetType(Global.DiscoverySnapshot.My.Resources.Resources)

    <Fact>
    Public Sub EveryResourcePropertyReturnsItsValue()
        Dim read As Integer = 0
        For Each resource As PropertyInfo In ResourceModule.GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            ' ResourceManager and Culture are the module's plumbing rather than stored resources,
            ' so they are skipped and not counted.
            If resource.Name = "ResourceManager" OrElse resource.Name = "Culture" Then Continue For
            Dim value As Object = resource.GetValue(Nothing, Nothing)
            Assert.True(resource.PropertyType.IsInstanceOfType(value), resource.Name)
            If TypeOf value Is String Then Assert.NotEqual("", value)
            read += 1
        Next
        ' The fixed count catches added or removed resources that the type checks alone would
        ' miss.
        Assert.Equal(141, read)
    End Sub

    <Fact>
    Public Sub StringsKeepTheirLineBreaksAndDecodedMarkup()
        Assert.Equal("<tr>" & vbLf &
                     "  <td width=""25%""><strong>File Name</strong></td>" & vbLf &
                     "  <td width=""5%""><strong>Priority</strong></td>" & vbLf &
                     "  <td width=""30%""><font color=""green""><strong>Policy Description</strong></font></td>" & vbLf &
                     "  <td><font color=""green""><strong>File Path</strong></font></td>" & vbLf &
                     "</tr>", Global.DiscoverySnapshot.My.Resources.Resources.ColumnHeader2)
        Assert.Equal("<td class=""style1""><strong>", Global.DiscoverySnapshot.My.Resources.Resources.BoldBlack)
    End Sub

End Class
