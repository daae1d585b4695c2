''' <summary>
''' Helpers for the zone information page. Every member works on the controls of DorlaTo
''' directly, so they must run on the thread that created that form, as Windows Forms requires.
''' </summary>
Module SystemInfo_Functions


    ''' <summary>
    ''' Hides all 96 channel-name radio buttons on DorlaTo, rb_ZI_ChanName_1 through
    ''' rb_ZI_ChanName_96, by setting Visible to False on each one in turn. It takes no arguments
    ''' and reads no state, so calling it again changes nothing. It does not touch Checked, so a
    ''' button that was checked before being hidden stays checked. Each button is named in its own
    ''' line rather than found in a loop, so a button numbered past 96 would have to be added here
    ''' to be hidden too.
    ''' </summary>
    Public Sub SI_HideChannelSelectRadioButtons()
        With DorlaTo
            .rb_ZI_ChanName_1.Visible = False
            .rb_ZI_ChanName_2.Visible = False
            .rb_ZI_ChanName_3.Visible = False
            .rb_ZI_ChanName_4.Visible = False
            .rb_ZI_ChanName_5.Visible = False
            .rb_ZI_ChanName_6.Visible = False
            .rb_ZI_ChanName_7.Visible = False
            .rb_ZI_ChanName_8.Visible = False
            .rb_ZI_ChanName_9.Visible = False
            .rb_ZI_ChanName_10.Visible = False
            .rb_ZI_ChanName_11.Visible = False
            .rb_ZI_ChanName_12.Visible = False
            .rb_ZI_ChanName_13.Visible = False
            .rb_ZI_ChanName_14.Visible = False
            .rb_ZI_ChanName_15.Visible = False
            .rb_ZI_ChanName_16.Visible = False
            .rb_ZI_ChanName_17.Visible = False
            .rb_ZI_ChanName_18.Visible = False
            .rb_ZI_ChanName_19.Visible = False
            .rb_ZI_ChanName_20.Visible = False
            .rb_ZI_ChanName_21.Visible = False
            .rb_ZI_ChanName_22.Visible = False
            .rb_ZI_ChanName_23.Visible = False
            .rb_ZI_ChanName_24.Visible = False
            .rb_ZI_ChanName_25.Visible = False
            .rb_ZI_ChanName_26.Visible = False
            .rb_ZI_ChanName_27.Visible = False
            .rb_ZI_ChanName_28.Visible = False
            .rb_ZI_ChanName_29.Visible = False
            .rb_ZI_ChanName_30.Visible = False
            .rb_ZI_ChanName_31.Visible = False
            .rb_ZI_ChanName_32.Visible = False
            .rb_ZI_ChanName_33.Visible = False
            .rb_ZI_ChanName_34.Visible = False
            .rb_ZI_ChanName_35.Visible = False
            .rb_ZI_ChanName_36.Visible = False
            .rb_ZI_ChanName_37.Visible = False
            .rb_ZI_ChanName_38.Visible = False
            .rb_ZI_ChanName_39.Visible = False
            .rb_ZI_ChanName_40.Visible = False
            .rb_ZI_ChanName_41.Visible = False
            .rb_ZI_ChanName_42.Visible = False
            .rb_ZI_ChanName_43.Visible = False
            .rb_ZI_ChanName_44.Visible = False
            .rb_ZI_ChanName_45.Visible = False
            .rb_ZI_ChanName_46.Visible = False
            .rb_ZI_ChanName_47.Visible = False
            .rb_ZI_ChanName_48.Visible = False
            .rb_ZI_ChanName_49.Visible = False
            .rb_ZI_ChanName_50.Visible = False
            .rb_ZI_ChanName_51.Visible = False
            .rb_ZI_ChanName_52.Visible = False
            .rb_ZI_ChanName_53.Visible = False
            .rb_ZI_ChanName_54.Visible = False
            .rb_ZI_ChanName_55.Visible = False
            .rb_ZI_ChanName_56.Visible = False
            .rb_ZI_ChanName_57.Visible = False
            .rb_ZI_ChanName_58.Visible = False
            .rb_ZI_ChanName_59.Visible = False
            .rb_ZI_ChanName_60.Visible = False
            .rb_ZI_ChanName_61.Visible = False
            .rb_ZI_ChanName_62.Visible = False
            .rb_ZI_ChanName_63.Visible = False
            .rb_ZI_ChanName_64.Visible = False
            .rb_ZI_ChanName_65.Visible = False
            .rb_ZI_ChanName_66.Visible = False
            .rb_ZI_ChanName_67.Visible = False
            .rb_ZI_ChanName_68.Visible = False
            .rb_ZI_ChanName_69.Visible = False
            .rb_ZI_ChanName_70.Visible = False
            .rb_ZI_ChanName_71.Visible = False
            .rb_ZI_ChanName_72.Visible = False
            .rb_ZI_ChanName_73.Visible = False
            .rb_ZI_ChanName_74.Visible = False
            .rb_ZI_ChanName_75.Visible = False
            .rb_ZI_ChanName_76.Visible = False
            .rb_ZI_ChanName_77.Visible = False
            .rb_ZI_ChanName_78.Visible = False
            .rb_ZI_ChanName_79.Visible = False
            .rb_ZI_ChanName_80.Visible = False
            .rb_ZI_ChanName_81.Visible = False
            .rb_ZI_ChanName_82.Visible = False
            .rb_ZI_ChanName_83.Visible = False
            .rb_ZI_ChanName_84.Visible = False
            .rb_ZI_ChanName_85.Visible = False
            .rb_ZI_ChanName_86.Visible = False
            .rb_ZI_ChanName_87.Visible = False
            .rb_ZI_ChanName_88.Visible = False
            .rb_ZI_ChanName_89.Visible = False
            .rb_ZI_ChanName_90.Visible = False
            .rb_ZI_ChanName_91.Visible = False
            .rb_ZI_ChanName_92.Visible = False
            .rb_ZI_ChanName_93.Visible = False
            .rb_ZI_ChanName_94.Visible = False
            .rb_ZI_ChanName_95.Visible = False
            .rb_ZI_ChanName_96.Visible = False
        End With
    End Sub

End Module
