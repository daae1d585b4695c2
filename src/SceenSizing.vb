''' <summary>
''' Sizes and places the controls of DorlaTo from its current size, using fixed pixel widths and
''' margins. SizeChange_DorlaTo splits the outer area between SystemTreeView and MainTabs.
''' SizeChange fits the group boxes inside each tab page to that page's size and moves the single
''' ZI_ChannelPanal into the group box of the selected tab. Several steps read a size set a few
''' lines earlier, so their order matters.
''' </summary>
Module SceenSizing
    Public Sub SizeChange_DorlaTo()
        Dim p As Point
        Dim s As Size

        With DorlaTo
            .lblScreenSize.Text = "Scene Size = " & .Size.ToString

            ' The tree gets all width beyond 804 pixels. At 1200 wide it is 396, and MainTabs then
            ' spans 396 + 18 = 414 to 1180.
            s.Width = .Size.Width - 804
            s.Height = .Size.Height - 90

            .SystemTreeView.Size = s
            ' s keeps the height just computed, so MainTabs matches the tree's height at a fixed
            ' 766 width.
            s.Width = 766
            .MainTabs.Size = s

            p.X = .SystemTreeView.Width + 18
            p.Y = 27

            .MainTabs.Location = p

        End With

    End Sub


    Public Sub SizeChange()
        Dim p As Point
        Dim s As Size

        With DorlaTo
            '-System Setup---------------------------------------------------------
            s.Width = .tab_SystemSetup.Width - 12
            s.Height = .tab_SystemSetup.Height - 15
            .gbProcessorInfo.Size = s

            s.Width = 360
            ' Reads gbProcessorInfo's height, which was set just above. 19 clears the caption and
            ' 6 is the bottom margin.
            s.Height = .gbProcessorInfo.Height - 19 - 6
            .gb_SI_ZoneSetup.Size = s

            ' Right-aligns the box: with gbProcessorInfo 750 wide it sits at 750 - 360 - 6 = 384.
            p.X = .gbProcessorInfo.Width - .gb_SI_ZoneSetup.Width - 6
            p.Y = 19
            .gb_SI_ZoneSetup.Location = p

            '-Zone Controls Tab----------------------------------------------------
            s.Width = .tab_SystemSetup.Width - 12
            s.Height = .tab_SystemSetup.Height - 15
            .gbZoneInfo.Size = s

            s.Width = 247
            s.Height = .gbZoneInfo.Height - 100 - 6
            .gb_ZI_ChannelSelect.Size = s

            s.Width = 477
            s.Height = .gbZoneInfo.Height - 100 - 6
            .gb_ZI_SceneNames.Size = s

            s.Width = 477
            s.Height = .gbZoneInfo.Height - 19 - 6
            .gb_ZI_ChannelPatch.Size = s

            '-Light Levels Tab-----------------------------------------------------
            s.Width = 430 + 6 + 2
            s.Height = .tab_LightLevels.Height - 7 - 6
            .gb_LL_LightLevel.Size = s

            '-Time/Clock Tab-------------------------------------------------------
            p.X = 5
            p.Y = .tab_TimeClock.Height - .gb_TC_Settings.Height - 6
            .gb_TC_Settings.Location = p

            p.Y = p.Y - 5 - .gb_TC_CurrentTime.Height
            .gb_TC_CurrentTime.Location = p

            s.Width = 748
            ' The cues box fills the height left by the two lower boxes, with four 5-pixel gaps.
            s.Height = .tab_TimeClock.Height - 5 - 5 - 5 - 5 - .gb_TC_CurrentTime.Height - .gb_TC_Settings.Height
            .gb_TC_Cues.Size = s

            s.Width = 735
            s.Height = .gb_TC_Cues.Height - .clb_TC_Ques.Location.Y - 6
            .clb_TC_Ques.Size = s

            '-bar graph---------------------------------------
            Select Case .MainTabs.SelectedIndex
                Case 0
                    ' Controls.Add moves the panel out of its previous parent, as a WinForms
                    ' control has one parent. Any tab other than 0 or 1 leaves the panel where it
                    ' was.
                    .gb_ZI_ChannelSelect.Controls.Add(.ZI_ChannelPanal)
                    s.Height = .gb_ZI_ChannelSelect.Height - 19 - 6
                    s.Width = 223
                    .ZI_ChannelPanal.Size = s
                    p.X = 6
                    p.Y = 20
                    .ZI_ChannelPanal.Location = p

                Case 1
                    .gb_LL_LightLevel.Controls.Add(.ZI_ChannelPanal)
                    s.Height = .gb_LL_LightLevel.Height - 122 - 6
                    s.Width = 420
                    .ZI_ChannelPanal.Size = s
                    p.X = 6
                    p.Y = 122
                    .ZI_ChannelPanal.Location = p

                Case 2

            End Select


        End With
    End Sub
End Module
