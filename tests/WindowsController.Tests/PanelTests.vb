''' <summary>
''' Opens each feature panel from its tool strip button and checks how the home view returns. The
''' seven panels and seven buttons are paired by index, so a button's panel is the one at the same
''' position. After each open, Close must hide every panel and restore the home header, body and
''' sub-header. The hover test raises the protected mouse-enter handler by reflection. A feature is
''' described only while no panel is open; once one is open, hovering leaves the labels as they are.
''' </summary>
Public Class PanelTests
    Inherits UiTest

    <Fact>
    Public Sub EachButtonOpensItsPanelAndCloseGoesHome()
        Using form As WCstartup = Started()
            Dim home As String = form.LabelBody.Text
            Dim panels As GroupBox() = {form.GroupBoxPcCleaner, form.GroupBoxDrive, form.GroupBoxUsb, form.GroupBoxFolder, form.GroupBoxApp, form.GroupBoxMisc, form.GroupBoxPassword}
            Dim buttons As ToolStripButton() = {form.PcCleaner, form.DriveLocker, form.USBLocker, form.FolderLocker, form.ApplicationLocker, form.Misc, form.Password}
            ' All seven fit the tool strip; one that does not is dropped from it under Mono.
            Assert.All(buttons, Sub(button) Assert.Equal(ToolStripItemPlacement.Main, button.Placement))
            For i As Integer = 0 To buttons.Length - 1
                buttons(i).PerformClick()
                For j As Integer = 0 To panels.Length - 1
                    Assert.Equal(i = j, panels(j).Visible)
                Next
                Assert.True(form.ButtonSubClose.Visible)
                Assert.False(form.LabelSubHeader.Visible)
                Assert.NotEqual("Windows Controller", form.LabelHeader.Text)
                form.ButtonSubClose.PerformClick()
                Assert.All(panels, Sub(panel) Assert.False(panel.Visible))
                Assert.Equal("Windows Controller", form.LabelHeader.Text)
                Assert.Equal(home, form.LabelBody.Text)
                Assert.True(form.LabelSubHeader.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HoverDescribesAFeatureOnlyWhileNoPanelIsOpen()
        Using form As WCstartup = Started()
            Dim home As String = form.LabelBody.Text
            ' OnMouseEnter is protected, so it is invoked by reflection, as if the pointer entered
            ' the button.
            Dim hover = Sub(button As ToolStripButton) button.GetType().GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
            Dim described As New HashSet(Of String)
            For Each button As ToolStripButton In {form.PcCleaner, form.DriveLocker, form.USBLocker, form.FolderLocker, form.ApplicationLocker, form.Misc, form.Password}
                hover(button)
                Assert.False(form.LabelSubHeader.Visible)
                Assert.NotEqual(home, form.LabelBody.Text)
                described.Add(form.LabelHeader.Text & form.LabelBody.Text)
            Next
            ' Seven distinct header and body pairs: no two buttons share a description.
            Assert.Equal(7, described.Count)
            form.Misc.PerformClick()
            Dim header As String = form.LabelHeader.Text
            ' With the Misc panel open, hovering another button changes neither label.
            hover(form.Password)
            Assert.Equal(header, form.LabelHeader.Text)
            Assert.Equal(home, form.LabelBody.Text)
        End Using
    End Sub

End Class
