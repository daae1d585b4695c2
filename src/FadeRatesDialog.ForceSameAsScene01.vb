' Keeps the hours, minutes and seconds inputs of scenes 02 to 19 in step with scene 01 while a
' check box is ticked. Ticking the box first disables every label and input of scenes 02 to 19 and
' then copies scene 01's three values into each of them. Clearing the box only re-enables those
' controls. The copy happens once, at the moment of ticking, so later edits to scene 01 reach the
' other scenes only if ForceToMatchScene01 is called again. The two methods share nothing but the
' form's controls, and scene 01's controls are never disabled or written.
Partial Public Class FadeRatesDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of Checked, whether the user clicks the box or code sets it. Both
    ''' branches touch the same 126 controls, seven per scene for the 18 scenes 02 to 19. A scene
    ''' added or removed needs its seven lines changed in both branches and its three lines in
    ''' ForceToMatchScene01.
    ''' </summary>
    Private Sub chk_ForceSame_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ForceSame.CheckedChanged
        ' The disabled controls keep their values, and setting Enabled alone never changes a
        ' Value.
        If chk_ForceSame.Checked = True Then
            lbl_Scene02.Enabled = False
            nud_Hrs02.Enabled = False
            lbl_Hrs02.Enabled = False
            nud_Min02.Enabled = False
            lbl_Mins02.Enabled = False
            nud_Secs02.Enabled = False
            lbl_Secs02.Enabled = False

            lbl_Scene03.Enabled = False
            nud_Hrs03.Enabled = False
            lbl_Hrs03.Enabled = False
            nud_Min03.Enabled = False
            lbl_Mins03.Enabled = False
            nud_Secs03.Enabled = False
            lbl_Secs03.Enabled = False

            lbl_Scene04.Enabled = False
            nud_Hrs04.Enabled = False
            lbl_Hrs04.Enabled = False
            nud_Min04.Enabled = False
            lbl_Mins04.Enabled = False
            nud_Secs04.Enabled = False
            lbl_Secs04.Enabled = False

            lbl_Scene05.Enabled = False
            nud_Hrs05.Enabled = False
            lbl_Hrs05.Enabled = False
            nud_Min05.Enabled = False
            lbl_Mins05.Enabled = False
            nud_Secs05.Enabled = False
            lbl_Secs05.Enabled = False

            lbl_Scene06.Enabled = False
            nud_Hrs06.Enabled = False
            lbl_Hrs06.Enabled = False
            nud_Min06.Enabled = False
            lbl_Mins06.Enabled = False
            nud_Secs06.Enabled = False
            lbl_Secs06.Enabled = False

            lbl_Scene07.Enabled = False
            nud_Hrs07.Enabled = False
            lbl_Hrs07.Enabled = False
            nud_Min07.Enabled = False
            lbl_Mins07.Enabled = False
            nud_Secs07.Enabled = False
            lbl_Secs07.Enabled = False

            lbl_Scene08.Enabled = False
            nud_Hrs08.Enabled = False
            lbl_Hrs08.Enabled = False
            nud_Min08.Enabled = False
            lbl_Mins08.Enabled = False
            nud_Secs08.Enabled = False
            lbl_Secs08.Enabled = False

            lbl_Scene09.Enabled = False
            nud_Hrs09.Enabled = False
            lbl_Hrs09.Enabled = False
            nud_Min09.Enabled = False
            lbl_Mins09.Enabled = False
            nud_Secs09.Enabled = False
            lbl_Secs09.Enabled = False

            lbl_Scene10.Enabled = False
            nud_Hrs10.Enabled = False
            lbl_Hrs10.Enabled = False
            nud_Min10.Enabled = False
            lbl_Mins10.Enabled = False
            nud_Secs10.Enabled = False
            lbl_Secs10.Enabled = False

            lbl_Scene11.Enabled = False
            nud_Hrs11.Enabled = False
            lbl_Hrs11.Enabled = False
            nud_Min11.Enabled = False
            lbl_Mins11.Enabled = False
            nud_Secs11.Enabled = False
            lbl_Secs11.Enabled = False

            lbl_Scene12.Enabled = False
            nud_Hrs12.Enabled = False
            lbl_Hrs12.Enabled = False
            nud_Min12.Enabled = False
            lbl_Mins12.Enabled = False
            nud_Secs12.Enabled = False
            lbl_Secs12.Enabled = False

            lbl_Scene13.Enabled = False
            nud_Hrs13.Enabled = False
            lbl_Hrs13.Enabled = False
            nud_Min13.Enabled = False
            lbl_Mins13.Enabled = False
            nud_Secs13.Enabled = False
            lbl_Secs13.Enabled = False

            lbl_Scene14.Enabled = False
            nud_Hrs14.Enabled = False
            lbl_Hrs14.Enabled = False
            nud_Min14.Enabled = False
            lbl_Mins14.Enabled = False
            nud_Secs14.Enabled = False
            lbl_Secs14.Enabled = False

            lbl_Scene15.Enabled = False
            nud_Hrs15.Enabled = False
            lbl_Hrs15.Enabled = False
            nud_Min15.Enabled = False
            lbl_Mins15.Enabled = False
            nud_Secs15.Enabled = False
            lbl_Secs15.Enabled = False

            lbl_Scene16.Enabled = False
            nud_Hrs16.Enabled = False
            lbl_Hrs16.Enabled = False
            nud_Min16.Enabled = False
            lbl_Mins16.Enabled = False
            nud_Secs16.Enabled = False
            lbl_Secs16.Enabled = False

            lbl_Scene17.Enabled = False
            nud_Hrs17.Enabled = False
            lbl_Hrs17.Enabled = False
            nud_Min17.Enabled = False
            lbl_Mins17.Enabled = False
            nud_Secs17.Enabled = False
            lbl_Secs17.Enabled = False

            lbl_Scene18.Enabled = False
            nud_Hrs18.Enabled = False
            lbl_Hrs18.Enabled = False
            nud_Min18.Enabled = False
            lbl_Mins18.Enabled = False
            nud_Secs18.Enabled = False
            lbl_Secs18.Enabled = False

            lbl_Scene19.Enabled = False
            nud_Hrs19.Enabled = False
            lbl_Hrs19.Enabled = False
            nud_Min19.Enabled = False
            lbl_Mins19.Enabled = False
            nud_Secs19.Enabled = False
            lbl_Secs19.Enabled = False
            ' Copying comes after the disabling, so scenes 02 to 19 are already closed to user
            ' edits when they receive scene 01's time. The values are copied once here and are not
            ' kept linked afterwards.
            ForceToMatchScene01()

        Else
            ' Clearing the box does not restore earlier values. Scenes 02 to 19 keep the time
            ' copied from scene 01 until the user edits them.
            lbl_Scene02.Enabled = True
            nud_Hrs02.Enabled = True
            lbl_Hrs02.Enabled = True
            nud_Min02.Enabled = True
            lbl_Mins02.Enabled = True
            nud_Secs02.Enabled = True
            lbl_Secs02.Enabled = True

            lbl_Scene03.Enabled = True
            nud_Hrs03.Enabled = True
            lbl_Hrs03.Enabled = True
            nud_Min03.Enabled = True
            lbl_Mins03.Enabled = True
            nud_Secs03.Enabled = True
            lbl_Secs03.Enabled = True

            lbl_Scene04.Enabled = True
            nud_Hrs04.Enabled = True
            lbl_Hrs04.Enabled = True
            nud_Min04.Enabled = True
            lbl_Mins04.Enabled = True
            nud_Secs04.Enabled = True
            lbl_Secs04.Enabled = True

            lbl_Scene05.Enabled = True
            nud_Hrs05.Enabled = True
            lbl_Hrs05.Enabled = True
            nud_Min05.Enabled = True
            lbl_Mins05.Enabled = True
            nud_Secs05.Enabled = True
            lbl_Secs05.Enabled = True

            lbl_Scene06.Enabled = True
            nud_Hrs06.Enabled = True
            lbl_Hrs06.Enabled = True
            nud_Min06.Enabled = True
            lbl_Mins06.Enabled = True
            nud_Secs06.Enabled = True
            lbl_Secs06.Enabled = True

            lbl_Scene07.Enabled = True
            nud_Hrs07.Enabled = True
            lbl_Hrs07.Enabled = True
            nud_Min07.Enabled = True
            lbl_Mins07.Enabled = True
            nud_Secs07.Enabled = True
            lbl_Secs07.Enabled = True

            lbl_Scene08.Enabled = True
            nud_Hrs08.Enabled = True
            lbl_Hrs08.Enabled = True
            nud_Min08.Enabled = True
            lbl_Mins08.Enabled = True
            nud_Secs08.Enabled = True
            lbl_Secs08.Enabled = True

            lbl_Scene09.Enabled = True
            nud_Hrs09.Enabled = True
            lbl_Hrs09.Enabled = True
            nud_Min09.Enabled = True
            lbl_Mins09.Enabled = True
            nud_Secs09.Enabled = True
            lbl_Secs09.Enabled = True

            lbl_Scene10.Enabled = True
            nud_Hrs10.Enabled = True
            lbl_Hrs10.Enabled = True
            nud_Min10.Enabled = True
            lbl_Mins10.Enabled = True
            nud_Secs10.Enabled = True
            lbl_Secs10.Enabled = True

            lbl_Scene11.Enabled = True
            nud_Hrs11.Enabled = True
            lbl_Hrs11.Enabled = True
            nud_Min11.Enabled = True
            lbl_Mins11.Enabled = True
            nud_Secs11.Enabled = True
            lbl_Secs11.Enabled = True

            lbl_Scene12.Enabled = True
            nud_Hrs12.Enabled = True
            lbl_Hrs12.Enabled = True
            nud_Min12.Enabled = True
            lbl_Mins12.Enabled = True
            nud_Secs12.Enabled = True
            lbl_Secs12.Enabled = True

            lbl_Scene13.Enabled = True
            nud_Hrs13.Enabled = True
            lbl_Hrs13.Enabled = True
            nud_Min13.Enabled = True
            lbl_Mins13.Enabled = True
            nud_Secs13.Enabled = True
            lbl_Secs13.Enabled = True

            lbl_Scene14.Enabled = True
            nud_Hrs14.Enabled = True
            lbl_Hrs14.Enabled = True
            nud_Min14.Enabled = True
            lbl_Mins14.Enabled = True
            nud_Secs14.Enabled = True
            lbl_Secs14.Enabled = True

            lbl_Scene15.Enabled = True
            nud_Hrs15.Enabled = True
            lbl_Hrs15.Enabled = True
            nud_Min15.Enabled = True
            lbl_Mins15.Enabled = True
            nud_Secs15.Enabled = True
            lbl_Secs15.Enabled = True

            lbl_Scene16.Enabled = True
            nud_Hrs16.Enabled = True
            lbl_Hrs16.Enabled = True
            nud_Min16.Enabled = True
            lbl_Mins16.Enabled = True
            nud_Secs16.Enabled = True
            lbl_Secs16.Enabled = True

            lbl_Scene17.Enabled = True
            nud_Hrs17.Enabled = True
            lbl_Hrs17.Enabled = True
            nud_Min17.Enabled = True
            lbl_Mins17.Enabled = True
            nud_Secs17.Enabled = True
            lbl_Secs17.Enabled = True

            lbl_Scene18.Enabled = True
            nud_Hrs18.Enabled = True
            lbl_Hrs18.Enabled = True
            nud_Min18.Enabled = True
            lbl_Mins18.Enabled = True
            nud_Secs18.Enabled = True
            lbl_Secs18.Enabled = True

            ' Scene 19 is the last scene in both branches, matching the last scene
            ' ForceToMatchScene01 writes.
            lbl_Scene19.Enabled = True
            nud_Hrs19.Enabled = True
            lbl_Hrs19.Enabled = True
            nud_Min19.Enabled = True
            lbl_Mins19.Enabled = True
            nud_Secs19.Enabled = True
            lbl_Secs19.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Reads scene 01 once into three locals and writes the same triple into every scene from 02 to
    ''' 19 in order. For example, scene 01 set to 0 h 2 min 30 s leaves each other scene at 0 h 2
    ''' min 30 s. If a target's Minimum or Maximum excludes the copied number, setting Value throws
    ''' ArgumentOutOfRangeException, and the scenes after it stay unchanged.
    ''' </summary>
    Public Sub ForceToMatchScene01()
        Dim CopyHrs As Int16
        Dim CopyMins As Int16
        Dim CopySecs As Int16

        ' Convert.ToInt16 rounds a fractional Decimal to the nearest whole number, with halves
        ' going to the even neighbour, so 2.5 becomes 2 and 3.5 becomes 4. It throws
        ' OverflowException outside -32768 to 32767. The rounded number, not the shown one, is
        ' what the other scenes receive.
        CopyHrs = Convert.ToInt16(nud_Hrs01.Value)
        CopyMins = Convert.ToInt16(nud_Min01.Value)
        CopySecs = Convert.ToInt16(nud_Secs01.Value)

        ' Each Int16 widens back to Decimal on assignment. Each assignment raises that control's
        ' ValueChanged event when the value actually differs, so up to 54 events can fire in one
        ' call.
        nud_Hrs02.Value = CopyHrs
        nud_Min02.Value = CopyMins
        nud_Secs02.Value = CopySecs

        nud_Hrs03.Value = CopyHrs
        nud_Min03.Value = CopyMins
        nud_Secs03.Value = CopySecs

        nud_Hrs04.Value = CopyHrs
        nud_Min04.Value = CopyMins
        nud_Secs04.Value = CopySecs

        nud_Hrs05.Value = CopyHrs
        nud_Min05.Value = CopyMins
        nud_Secs05.Value = CopySecs

        nud_Hrs06.Value = CopyHrs
        nud_Min06.Value = CopyMins
        nud_Secs06.Value = CopySecs

        nud_Hrs07.Value = CopyHrs
        nud_Min07.Value = CopyMins
        nud_Secs07.Value = CopySecs

        nud_Hrs08.Value = CopyHrs
        nud_Min08.Value = CopyMins
        nud_Secs08.Value = CopySecs

        nud_Hrs09.Value = CopyHrs
        nud_Min09.Value = CopyMins
        nud_Secs09.Value = CopySecs

        nud_Hrs10.Value = CopyHrs
        nud_Min10.Value = CopyMins
        nud_Secs10.Value = CopySecs

        nud_Hrs11.Value = CopyHrs
        nud_Min11.Value = CopyMins
        nud_Secs11.Value = CopySecs

        nud_Hrs12.Value = CopyHrs
        nud_Min12.Value = CopyMins
        nud_Secs12.Value = CopySecs

        nud_Hrs13.Value = CopyHrs
        nud_Min13.Value = CopyMins
        nud_Secs13.Value = CopySecs

        nud_Hrs14.Value = CopyHrs
        nud_Min14.Value = CopyMins
        nud_Secs14.Value = CopySecs

        nud_Hrs15.Value = CopyHrs
        nud_Min15.Value = CopyMins
        nud_Secs15.Value = CopySecs

        nud_Hrs16.Value = CopyHrs
        nud_Min16.Value = CopyMins
        nud_Secs16.Value = CopySecs

        nud_Hrs17.Value = CopyHrs
        nud_Min17.Value = CopyMins
        nud_Secs17.Value = CopySecs

        nud_Hrs18.Value = CopyHrs
        nud_Min18.Value = CopyMins
        nud_Secs18.Value = CopySecs

        ' A scene added after 19 needs its three lines here as well as its lines in the check box
        ' handler.
        nud_Hrs19.Value = CopyHrs
        nud_Min19.Value = CopyMins
        nud_Secs19.Value = CopySecs

    End Sub


End Class
