' Copies the text of a clicked menu item into one of 96 text boxes, tb_ZI_ChanName_1 through
' tb_ZI_ChanName_96. One Click handler serves twelve menu items. It reads the clicked item's
' caption, then uses the form-level string CurrentTextBox to choose which box receives it.
' CurrentTextBox must already hold a text box's name when the item is clicked, because nothing
' else tells the handler where to write. After the box's content is replaced, the caret is moved
' to the end of the new text so typing continues after the preset.
Partial Public Class DorlaTo
    Inherits System.Windows.Forms.Form

#Region " EVENTS FOR MENU ITEMS "

    ''' <summary>
    ''' A single Click handler is shared by twelve menu items. The order of the Handles list has no
    ''' effect, so listing Item12 before Item11 changes nothing. Every item runs the same code, so
    ''' one preset differs from another only by the item's Text at the moment of the click. A new
    ''' preset item must have its Click event added to this list; an item left out of the list does
    ''' nothing when clicked.
    ''' </summary>
    Private Sub cms_ChannelNames_Item_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cms_ChannelNames_Item1.Click, cms_ChannelNames_Item2.Click, cms_ChannelNames_Item3.Click, cms_ChannelNames_Item4.Click, cms_ChannelNames_Item5.Click, cms_ChannelNames_Item6.Click, cms_ChannelNames_Item7.Click, cms_ChannelNames_Item8.Click, cms_ChannelNames_Item9.Click, cms_ChannelNames_Item10.Click, cms_ChannelNames_Item12.Click, cms_ChannelNames_Item11.Click

        ' The sender is the item that raised Click. CType throws an InvalidCastException if a
        ' sender is ever not a ToolStripMenuItem, so only menu items of that type belong in the
        ' Handles list.
        Dim ClickedItem As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        ' The caption is read once so every branch writes the same string. Whatever the item
        ' currently shows is what lands in the text box, with no trimming or checking, and that
        ' includes an empty caption.
        Dim NewText As String = ClickedItem.Text

        ' CurrentTextBox is compared as a string against the 96 control names, so it must equal
        ' one of them exactly. There is no Case Else, so a value that matches none of them leaves
        ' every text box unchanged and the click is silently ignored; an empty or unset value
        ' behaves the same way. Renaming a text box without updating its Case string breaks the
        ' link in the same silent way.
        Select Case CurrentTextBox
            ' Each branch takes the same two steps. Assigning Text replaces the whole existing
            ' content rather than inserting at the caret, and raises that box's TextChanged event
            ' if one is handled; the caret is then placed after the last character. Example: an
            ' item whose Text is "Kick" gives Length 4, so SelectionStart becomes 4 and further
            ' typing continues after the final k.
            Case "tb_ZI_ChanName_1"
                tb_ZI_ChanName_1.Text = NewText
                ' This must run after the Text assignment, because replacing a TextBox's text puts
                ' the caret back at the start; setting SelectionStart first would be undone. An
                ' empty caption gives Length 0 and leaves the caret at position 0.
                tb_ZI_ChanName_1.SelectionStart = NewText.Length

            ' Select Case runs only the first matching branch, so each click writes to exactly one
            ' box even though every branch uses the same NewText.
            Case "tb_ZI_ChanName_2"
                tb_ZI_ChanName_2.Text = NewText
                tb_ZI_ChanName_2.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_3"
                tb_ZI_ChanName_3.Text = NewText
                tb_ZI_ChanName_3.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_4"
                tb_ZI_ChanName_4.Text = NewText
                tb_ZI_ChanName_4.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_5"
                tb_ZI_ChanName_5.Text = NewText
                tb_ZI_ChanName_5.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_6"
                tb_ZI_ChanName_6.Text = NewText
                tb_ZI_ChanName_6.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_7"
                tb_ZI_ChanName_7.Text = NewText
                tb_ZI_ChanName_7.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_8"
                tb_ZI_ChanName_8.Text = NewText
                tb_ZI_ChanName_8.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_9"
                tb_ZI_ChanName_9.Text = NewText
                tb_ZI_ChanName_9.SelectionStart = NewText.Length

            ' From _10 onward the names have two digits. Matching compares the whole string, so
            ' "tb_ZI_ChanName_1" never matches "tb_ZI_ChanName_10" or the reverse, and no prefix
            ' mix-up can occur.
            Case "tb_ZI_ChanName_10"
                tb_ZI_ChanName_10.Text = NewText
                tb_ZI_ChanName_10.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_11"
                tb_ZI_ChanName_11.Text = NewText
                tb_ZI_ChanName_11.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_12"
                tb_ZI_ChanName_12.Text = NewText
                tb_ZI_ChanName_12.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_13"
                tb_ZI_ChanName_13.Text = NewText
                tb_ZI_ChanName_13.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_14"
                tb_ZI_ChanName_14.Text = NewText
                tb_ZI_ChanName_14.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_15"
                tb_ZI_ChanName_15.Text = NewText
                tb_ZI_ChanName_15.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_16"
                tb_ZI_ChanName_16.Text = NewText
                tb_ZI_ChanName_16.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_17"
                tb_ZI_ChanName_17.Text = NewText
                tb_ZI_ChanName_17.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_18"
                tb_ZI_ChanName_18.Text = NewText
                tb_ZI_ChanName_18.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_19"
                tb_ZI_ChanName_19.Text = NewText
                tb_ZI_ChanName_19.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_20"
                tb_ZI_ChanName_20.Text = NewText
                tb_ZI_ChanName_20.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_21"
                tb_ZI_ChanName_21.Text = NewText
                tb_ZI_ChanName_21.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_22"
                tb_ZI_ChanName_22.Text = NewText
                tb_ZI_ChanName_22.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_23"
                tb_ZI_ChanName_23.Text = NewText
                tb_ZI_ChanName_23.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_24"
                tb_ZI_ChanName_24.Text = NewText
                tb_ZI_ChanName_24.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_25"
                tb_ZI_ChanName_25.Text = NewText
                tb_ZI_ChanName_25.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_26"
                tb_ZI_ChanName_26.Text = NewText
                tb_ZI_ChanName_26.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_27"
                tb_ZI_ChanName_27.Text = NewText
                tb_ZI_ChanName_27.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_28"
                tb_ZI_ChanName_28.Text = NewText
                tb_ZI_ChanName_28.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_29"
                tb_ZI_ChanName_29.Text = NewText
                tb_ZI_ChanName_29.SelectionStart = NewText.Length

            ' Case N always writes to tb_ZI_ChanName_N. For CurrentTextBox = "tb_ZI_ChanName_30"
            ' only this branch runs, and the other 95 boxes keep their text.
            Case "tb_ZI_ChanName_30"
                tb_ZI_ChanName_30.Text = NewText
                tb_ZI_ChanName_30.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_31"
                tb_ZI_ChanName_31.Text = NewText
                tb_ZI_ChanName_31.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_32"
                tb_ZI_ChanName_32.Text = NewText
                tb_ZI_ChanName_32.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_33"
                tb_ZI_ChanName_33.Text = NewText
                tb_ZI_ChanName_33.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_34"
                tb_ZI_ChanName_34.Text = NewText
                tb_ZI_ChanName_34.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_35"
                tb_ZI_ChanName_35.Text = NewText
                tb_ZI_ChanName_35.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_36"
                tb_ZI_ChanName_36.Text = NewText
                tb_ZI_ChanName_36.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_37"
                tb_ZI_ChanName_37.Text = NewText
                tb_ZI_ChanName_37.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_38"
                tb_ZI_ChanName_38.Text = NewText
                tb_ZI_ChanName_38.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_39"
                tb_ZI_ChanName_39.Text = NewText
                tb_ZI_ChanName_39.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_40"
                tb_ZI_ChanName_40.Text = NewText
                tb_ZI_ChanName_40.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_41"
                tb_ZI_ChanName_41.Text = NewText
                tb_ZI_ChanName_41.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_42"
                tb_ZI_ChanName_42.Text = NewText
                tb_ZI_ChanName_42.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_43"
                tb_ZI_ChanName_43.Text = NewText
                tb_ZI_ChanName_43.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_44"
                tb_ZI_ChanName_44.Text = NewText
                tb_ZI_ChanName_44.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_45"
                tb_ZI_ChanName_45.Text = NewText
                tb_ZI_ChanName_45.SelectionStart = NewText.Length

            ' The handler neither reads nor changes CurrentTextBox. Several clicks in a row
            ' therefore keep overwriting the same box until CurrentTextBox is given another name,
            ' and each click discards the previous preset.
            Case "tb_ZI_ChanName_46"
                tb_ZI_ChanName_46.Text = NewText
                tb_ZI_ChanName_46.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_47"
                tb_ZI_ChanName_47.Text = NewText
                tb_ZI_ChanName_47.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_48"
                tb_ZI_ChanName_48.Text = NewText
                tb_ZI_ChanName_48.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_49"
                tb_ZI_ChanName_49.Text = NewText
                tb_ZI_ChanName_49.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_50"
                tb_ZI_ChanName_50.Text = NewText
                tb_ZI_ChanName_50.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_51"
                tb_ZI_ChanName_51.Text = NewText
                tb_ZI_ChanName_51.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_52"
                tb_ZI_ChanName_52.Text = NewText
                tb_ZI_ChanName_52.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_53"
                tb_ZI_ChanName_53.Text = NewText
                tb_ZI_ChanName_53.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_54"
                tb_ZI_ChanName_54.Text = NewText
                tb_ZI_ChanName_54.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_55"
                tb_ZI_ChanName_55.Text = NewText
                tb_ZI_ChanName_55.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_56"
                tb_ZI_ChanName_56.Text = NewText
                tb_ZI_ChanName_56.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_57"
                tb_ZI_ChanName_57.Text = NewText
                tb_ZI_ChanName_57.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_58"
                tb_ZI_ChanName_58.Text = NewText
                tb_ZI_ChanName_58.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_59"
                tb_ZI_ChanName_59.Text = NewText
                tb_ZI_ChanName_59.SelectionStart = NewText.Length

            ' Each Case pairs a string with a direct control reference, and both must name the
            ' same box. A case for "tb_ZI_ChanName_60" that referenced a different control would
            ' write the preset into the wrong field without any error.
            Case "tb_ZI_ChanName_60"
                tb_ZI_ChanName_60.Text = NewText
                tb_ZI_ChanName_60.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_61"
                tb_ZI_ChanName_61.Text = NewText
                tb_ZI_ChanName_61.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_62"
                tb_ZI_ChanName_62.Text = NewText
                tb_ZI_ChanName_62.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_63"
                tb_ZI_ChanName_63.Text = NewText
                tb_ZI_ChanName_63.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_64"
                tb_ZI_ChanName_64.Text = NewText
                tb_ZI_ChanName_64.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_65"
                tb_ZI_ChanName_65.Text = NewText
                tb_ZI_ChanName_65.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_66"
                tb_ZI_ChanName_66.Text = NewText
                tb_ZI_ChanName_66.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_67"
                tb_ZI_ChanName_67.Text = NewText
                tb_ZI_ChanName_67.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_68"
                tb_ZI_ChanName_68.Text = NewText
                tb_ZI_ChanName_68.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_69"
                tb_ZI_ChanName_69.Text = NewText
                tb_ZI_ChanName_69.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_70"
                tb_ZI_ChanName_70.Text = NewText
                tb_ZI_ChanName_70.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_71"
                tb_ZI_ChanName_71.Text = NewText
                tb_ZI_ChanName_71.SelectionStart = NewText.Length

            ' The clicked menu item itself is not modified. The same preset can therefore be
            ' applied again to any other box by pointing CurrentTextBox at that box's name and
            ' clicking the same item.
            Case "tb_ZI_ChanName_72"
                tb_ZI_ChanName_72.Text = NewText
                tb_ZI_ChanName_72.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_73"
                tb_ZI_ChanName_73.Text = NewText
                tb_ZI_ChanName_73.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_74"
                tb_ZI_ChanName_74.Text = NewText
                tb_ZI_ChanName_74.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_75"
                tb_ZI_ChanName_75.Text = NewText
                tb_ZI_ChanName_75.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_76"
                tb_ZI_ChanName_76.Text = NewText
                tb_ZI_ChanName_76.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_77"
                tb_ZI_ChanName_77.Text = NewText
                tb_ZI_ChanName_77.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_78"
                tb_ZI_ChanName_78.Text = NewText
                tb_ZI_ChanName_78.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_79"
                tb_ZI_ChanName_79.Text = NewText
                tb_ZI_ChanName_79.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_80"
                tb_ZI_ChanName_80.Text = NewText
                tb_ZI_ChanName_80.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_81"
                tb_ZI_ChanName_81.Text = NewText
                tb_ZI_ChanName_81.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_82"
                tb_ZI_ChanName_82.Text = NewText
                tb_ZI_ChanName_82.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_83"
                tb_ZI_ChanName_83.Text = NewText
                tb_ZI_ChanName_83.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_84"
                tb_ZI_ChanName_84.Text = NewText
                tb_ZI_ChanName_84.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_85"
                tb_ZI_ChanName_85.Text = NewText
                tb_ZI_ChanName_85.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_86"
                tb_ZI_ChanName_86.Text = NewText
                tb_ZI_ChanName_86.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_87"
                tb_ZI_ChanName_87.Text = NewText
                tb_ZI_ChanName_87.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_88"
                tb_ZI_ChanName_88.Text = NewText
                tb_ZI_ChanName_88.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_89"
                tb_ZI_ChanName_89.Text = NewText
                tb_ZI_ChanName_89.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_90"
                tb_ZI_ChanName_90.Text = NewText
                tb_ZI_ChanName_90.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_91"
                tb_ZI_ChanName_91.Text = NewText
                tb_ZI_ChanName_91.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_92"
                tb_ZI_ChanName_92.Text = NewText
                tb_ZI_ChanName_92.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_93"
                tb_ZI_ChanName_93.Text = NewText
                tb_ZI_ChanName_93.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_94"
                tb_ZI_ChanName_94.Text = NewText
                tb_ZI_ChanName_94.SelectionStart = NewText.Length

            Case "tb_ZI_ChanName_95"
                tb_ZI_ChanName_95.Text = NewText
                tb_ZI_ChanName_95.SelectionStart = NewText.Length

            ' This is the last of the 96 names. A box numbered above 96 would need its own Case
            ' here; otherwise choosing a preset for it does nothing.
            Case "tb_ZI_ChanName_96"
                tb_ZI_ChanName_96.Text = NewText
                tb_ZI_ChanName_96.SelectionStart = NewText.Length

        End Select

    End Sub

#End Region

End Class
