' Converts the dialog's twenty hours/minutes/seconds spinner triples into total-second fade rates
' and stores them in DorlaTo's FadeRates table under DorlaTo's current system and zone. It then
' calls ProcessorVersionSelect.Write_LightFade_Fade for that system. Finally it reads back the
' rate for the zone's current scene, splits it into hours, minutes and seconds, and shows the text
' in a label on DorlaTo. CurrentSystem, CurrentZone and CurrentScene are shared state on DorlaTo,
' so they must already be set before this runs.
Option Explicit On
Option Strict On

Partial Public Class FadeRatesDialog 'I broke it up to keep it more readable.
    Inherits System.Windows.Forms.Form


#Region "Save button Save Fade Rates to the Processor"

    ''' <summary>
    ''' The order matters: both the Write_LightFade_Fade call and the label readback use the
    ''' FadeRates entries stored in the first step.
    ''' </summary>
    Public Sub SaveFadeRatesToProcessor()
        Dim FadeHrs As Int16
        Dim FadeMins As Int16
        Dim FadeSecs As Int16
        Dim TotalSeconds As Integer
        Dim FadeRateText As String

        ' Every leading-dot member below, including the label, belongs to DorlaTo, not to this
        ' dialog.
        With DorlaTo

            ' Scene slot n takes hours*3600 + minutes*60 + seconds from the nth spinner triple.
            ' For example, 1 h 2 min 5 s gives 3600 + 120 + 5 = 3725. NumericUpDown.Value is
            ' Decimal, so CInt converts the Decimal sum to Integer.
            .FadeRates(.CurrentSystem, .CurrentZone, 1) =
                           CInt(Me.nud_Hrs01.Value * 60 * 60 +
                           Me.nud_Min01.Value * 60 +
                           Me.nud_Secs01.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 2) =
                           CInt(Me.nud_Hrs02.Value * 60 * 60 +
                           Me.nud_Min02.Value * 60 +
                           Me.nud_Secs02.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 3) =
                           CInt(Me.nud_Hrs03.Value * 60 * 60 +
                           Me.nud_Min03.Value * 60 +
                           Me.nud_Secs03.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 4) =
                          CInt(Me.nud_Hrs04.Value * 60 * 60 +
                          Me.nud_Min04.Value * 60 +
                          Me.nud_Secs04.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 5) =
                          CInt(Me.nud_Hrs05.Value * 60 * 60 +
                          Me.nud_Min05.Value * 60 +
                          Me.nud_Secs05.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 6) =
                          CInt(Me.nud_Hrs06.Value * 60 * 60 +
                          Me.nud_Min06.Value * 60 +
                          Me.nud_Secs06.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 7) =
                          CInt(Me.nud_Hrs07.Value * 60 * 60 +
                          Me.nud_Min07.Value * 60 +
                          Me.nud_Secs07.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 8) =
                          CInt(Me.nud_Hrs08.Value * 60 * 60 +
                          Me.nud_Min08.Value * 60 +
                          Me.nud_Secs08.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 9) =
                          CInt(Me.nud_Hrs09.Value * 60 * 60 +
                          Me.nud_Min09.Value * 60 +
                          Me.nud_Secs09.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 10) =
                          CInt(Me.nud_Hrs10.Value * 60 * 60 +
                          Me.nud_Min10.Value * 60 +
                          Me.nud_Secs10.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 11) =
                          CInt(Me.nud_Hrs11.Value * 60 * 60 +
                          Me.nud_Min11.Value * 60 +
                          Me.nud_Secs11.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 12) =
                          CInt(Me.nud_Hrs12.Value * 60 * 60 +
                          Me.nud_Min12.Value * 60 +
                          Me.nud_Secs12.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 13) =
                          CInt(Me.nud_Hrs13.Value * 60 * 60 +
                          Me.nud_Min13.Value * 60 +
                          Me.nud_Secs13.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 14) =
                          CInt(Me.nud_Hrs14.Value * 60 * 60 +
                          Me.nud_Min14.Value * 60 +
                          Me.nud_Secs14.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 15) =
                          CInt(Me.nud_Hrs15.Value * 60 * 60 +
                          Me.nud_Min15.Value * 60 +
                          Me.nud_Secs15.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 16) =
                          CInt(Me.nud_Hrs16.Value * 60 * 60 +
                          Me.nud_Min16.Value * 60 +
                          Me.nud_Secs16.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 17) =
                          CInt(Me.nud_Hrs17.Value * 60 * 60 +
                          Me.nud_Min17.Value * 60 +
                          Me.nud_Secs17.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 18) =
                          CInt(Me.nud_Hrs18.Value * 60 * 60 +
                          Me.nud_Min18.Value * 60 +
                          Me.nud_Secs18.Value)
            .FadeRates(.CurrentSystem, .CurrentZone, 19) =
                          CInt(Me.nud_Hrs19.Value * 60 * 60 +
                          Me.nud_Min19.Value * 60 +
                          Me.nud_Secs19.Value)
            ' The twentieth triple fills the last index written. Only scene indices 1 through 20
            ' of this system and zone are changed.
            .FadeRates(.CurrentSystem, .CurrentZone, 20) =
                          CInt(Me.nud_Hrs20.Value * 60 * 60 +
                          Me.nud_Min20.Value * 60 +
                          Me.nud_Secs20.Value)


            ' This call runs only after all twenty entries are stored. CType narrows CurrentSystem
            ' to Int16 for the call.
            ProcessorVersionSelect.Write_LightFade_Fade(CType(.CurrentSystem, Int16), False)

            ' The rate is read back from the table, not from the spinners, using the scene that
            ' CurrentScene holds for this system and zone. If that scene index is outside 1 to 20,
            ' the value shown is one this method did not set.
            TotalSeconds = .FadeRates(.CurrentSystem, .CurrentZone, .CurrentScene(.CurrentSystem, .CurrentZone))

            ' Integer division \ truncates. Tracing 3725: 3725 \ 3600 = 1 hour, and 125 remains
            ' after stripping the hours.
            FadeHrs = CType(TotalSeconds \ (60 * 60), Int16) 'get number of hours
            TotalSeconds -= FadeHrs * 60 * 60 'strip out hours
            ' Continuing the trace: 125 \ 60 = 2 minutes, and 5 remains.
            FadeMins = CType(TotalSeconds \ 60, Int16) 'get number of minutes
            TotalSeconds -= FadeMins * 60 'strip out minutes
            ' After both strips, what is left is always below 60.
            FadeSecs = CType(TotalSeconds, Int16) 'rest are seconds

            ' D2 pads each part to at least two digits, so 3725 shows as "01 Hrs, 02 Mins, 05
            ' Secs". Hours above 99 print with more digits.
            FadeRateText = FadeHrs.ToString("D2") & " Hrs, " &
                FadeMins.ToString("D2") & " Mins, " &
                FadeSecs.ToString("D2") & " Secs"

            ' Only the label's text is updated here.
            .lbl_LL_FadeRate.Text = FadeRateText

        End With

    End Sub

#End Region 'Save button Save Fade Rates to the Processor.

End Class
