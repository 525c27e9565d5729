Partial Class Form9
Inherits System.Windows.Forms.Form

''' <summary>
''' Each PasteTextIntoSelection handler writes one label's Text into a template box. Tab index 0
''' sends it to the search box, and every other index sends it to the notes box. Setting
''' SelectedText replaces the current selection, or inserts at the caret when nothing is selected.
''' </summary>
Private Sub PasteTextIntoSelection01(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel30.DoubleClick
	' The selected tab is read on every click, so switching tabs redirects later inserts without
	' rewiring any handler.
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel30().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel30().Text
	End If
End Sub
Private Sub PasteTextIntoSelection02(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel35.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel35().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel35().Text
	End If
End Sub
Private Sub PasteTextIntoSelection03(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel36.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel36().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel36().Text
	End If
End Sub
Private Sub PasteTextIntoSelection04(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel27.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel27().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel27().Text
	End If
End Sub
Private Sub PasteTextIntoSelection05(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel41.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel41().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel41().Text
	End If
End Sub
Private Sub PasteTextIntoSelection06(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel40.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel40().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel40().Text
	End If
End Sub
Private Sub PasteTextIntoSelection07(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel39.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel39().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel39().Text
	End If
End Sub
Private Sub PasteTextIntoSelection08(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel38.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel38().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel38().Text
	End If
End Sub
Private Sub PasteTextIntoSelection09(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel37.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel37().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel37().Text
	End If
End Sub
Private Sub PasteTextIntoSelection10(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel05.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel05().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel05().Text
	End If
End Sub
Private Sub PasteTextIntoSelection11(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel24.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel24().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel24().Text
	End If
End Sub
Private Sub PasteTextIntoSelection12(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel22.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel22().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel22().Text
	End If
End Sub
Private Sub PasteTextIntoSelection13(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel20.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel20().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel20().Text
	End If
End Sub
Private Sub PasteTextIntoSelection14(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel18.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel18().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel18().Text
	End If
End Sub
Private Sub PasteTextIntoSelection15(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel16.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel16().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel16().Text
	End If
End Sub
Private Sub PasteTextIntoSelection16(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel06.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel06().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel06().Text
	End If
End Sub
Private Sub PasteTextIntoSelection17(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleClickLabel14.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = DoubleClickLabel14().Text
	Else
		GetNotesTextBox().SelectedText = DoubleClickLabel14().Text
	End If
End Sub
Private Sub PasteTextIntoSelection18(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CodeLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = CodeLabel().Text
	Else
		GetNotesTextBox().SelectedText = CodeLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection19(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LevelLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = LevelLabel().Text
	Else
		GetNotesTextBox().SelectedText = LevelLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection20(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoldLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = GoldLabel().Text
	Else
		GetNotesTextBox().SelectedText = GoldLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection21(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RankLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = RankLabel().Text
	Else
		GetNotesTextBox().SelectedText = RankLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection22(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = AmountLabel().Text
	Else
		GetNotesTextBox().SelectedText = AmountLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection23(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = StatusLabel().Text
	Else
		GetNotesTextBox().SelectedText = StatusLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection24(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = NameLabel().Text
	Else
		GetNotesTextBox().SelectedText = NameLabel().Text
	End If
End Sub
''' <summary>
''' Showing always makes the panel and all three radios visible. Hiding always hides the panel, but
''' hides the radios only when Form1.Store is nonzero.
''' </summary>
Private Sub UpdateVisibilityByCheckState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveCheckBox.CheckedChanged
	' Only the exact "Checked" state counts as shown; Indeterminate takes the hiding branch just
	' like Unchecked.
	If ActiveCheckBox().CheckState.ToString() = "Checked" Then
		SellPanel().Visible = True
		SlotOneRadio().Visible = True
		SlotTwoRadio().Visible = True
		SlotThreeRadio().Visible = True
	Else
		SellPanel().Visible = False
		' When Store is 0 the radios keep their previous Visible value, so unchecking after a
		' check leaves their Visible set to True while the panel is hidden.
		If My.Forms.Form1.Store <> 0 Then
			SlotOneRadio().Visible = False
			SlotTwoRadio().Visible = False
			SlotThreeRadio().Visible = False
		End If
	End If
End Sub
Private Sub PasteTextIntoSelection25(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = TimeLabel().Text
	Else
		GetNotesTextBox().SelectedText = TimeLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection26(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuantityLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = QuantityLabel().Text
	Else
		GetNotesTextBox().SelectedText = QuantityLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection27(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SourceLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = SourceLabel().Text
	Else
		GetNotesTextBox().SelectedText = SourceLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection28(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TargetLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = TargetLabel().Text
	Else
		GetNotesTextBox().SelectedText = TargetLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection29(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegionLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = RegionLabel().Text
	Else
		GetNotesTextBox().SelectedText = RegionLabel().Text
	End If
End Sub
Private Sub PasteTextIntoSelection30(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PendingLabel.DoubleClick
	If GetMainTabs().SelectedIndex = 0 Then
		GetSearchTextBox().SelectedText = PendingLabel().Text
	Else
		GetNotesTextBox().SelectedText = PendingLabel().Text
	End If
End Sub
End Class
