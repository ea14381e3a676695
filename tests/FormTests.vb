''' <summary>The main window's menus, toolbar and track bar.</summary>
Public Class FormTests
    <Fact>
    Public Sub NewFromMenuAndToolbarEmptiesTheFieldsAndResetsTheTitle()
        Using form As New frmMain()
            ' Both the menu item and the toolbar button are run. The fields are filled again
            ' before each click, so the second pass cannot succeed on what the first emptied.
            For Each clickNew As Action In {CType(AddressOf form.新規作成NToolStripMenuItem.PerformClick, Action), AddressOf form.新規作成NToolStripButton.PerformClick}
                form.Text = "old.ts - m2ts Viewer"
                form.tbSdtTableId.Text = "0x42"
                form.tbSdServiceName.Text = "old"
                form.tbEedItem.Text = "old"
                clickNew()
                Assert.Equal("m2ts Viewer", form.Text)
                Assert.Equal("", form.tbSdtTableId.Text)
                Assert.Equal("", form.tbSdServiceName.Text)
                Assert.Equal("", form.tbEedItem.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OptionsSelectsTheSettingsTabAndVersionAndHelpTheAboutTab()
        Using form As New frmMain()
            form.オプションOToolStripMenuItem.PerformClick()
            Assert.Same(form.tpConfiguration, form.tcMain.SelectedTab)
            form.バージョン情報AToolStripMenuItem.PerformClick()
            Assert.Same(form.tpAbout, form.tcMain.SelectedTab)
            ' Back to the first tab, so the next check shows that the help button itself selects
            ' the about tab, not the selection left by the version item.
            form.tcMain.SelectedIndex = 0
            form.ヘルプLToolStripButton.PerformClick()
            Assert.Same(form.tpAbout, form.tcMain.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub MovingTheReadPositionShowsItsValue()
        Using form As New frmMain()
            form.trbConfigReadPosition.Value = 30
            ' The track bar raises Scroll when the user moves it.
            GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.trbConfigReadPosition, {EventArgs.Empty})
            ' Setting Value from code raises no Scroll, so this text comes only from the Scroll
            ' raised by hand above, showing the track bar's 30 as it stands.
            Assert.Equal("30", form.tbConfigReadPosition.Text)
        End Using
    End Sub
End Class
