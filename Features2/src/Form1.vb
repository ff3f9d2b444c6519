Imports System.Math
''' <summary>
''' The counter No is set to 1 on load and has no bounds, so the Down button takes it to zero and
''' below.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '' -- Declare a Counter Variable
    Dim No As Long

    '' -- When Form 1 Loads
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set the Initial Count Value to 1
        No = 1

    End Sub

    '' -- Handles the Tick Event of the Mode Symbol Timer
    Private Sub tmrSymbol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSymbol.Tick

        ' Randomization
        Randomize(Rnd())

        ' Give the Mode Items Values by Generating Random Numbers
        AxSonicClickPro12.ModeValue = CInt(1 + Int(Rnd() * 30))
        ' Rnd returns a value below 1, so the first mode button gets 1 to 30 and this one gets 31
        ' to 80; the two ranges never overlap. Each tick reseeds the generator with a value drawn
        ' from the generator itself.
        AxSonicClickPro13.ModeValue = CInt(31 + Int(Rnd() * 50))

    End Sub

    '' -- Handles the Click Event of the Up button
    Private Sub scUp_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scUp.ClickEvent

        ' Increment the Counter Variable by 1
        No = No + 1

        ' Display the Increased Counter Value on the Number Button
        scNo.Caption = CStr(No)

    End Sub

    '' -- Handles the Click Event of the Down button
    Private Sub scDown_ClickEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scDown.ClickEvent

        ' Decrement the Counter Variable by 1
        No = No - 1

        ' Display the Decreased Counter Value on the Number Button
        scNo.Caption = CStr(No)

    End Sub

    '' -- Handles the Mouse Wheel Event of the Theming Button
    Private Sub AxSonicClickPro14_MouseWheelEvent(ByVal sender As System.Object, ByVal e As AxSonicClickProButton.__SonicClickPro_MouseWheelEvent) Handles AxSonicClickPro14.MouseWheelEvent

        ' Check for the Position of the mouse wheel
        If e.wheelUp Then

            ' Mouse wheel scrolled up
            ' Increment the value of the Button Theme by 1, for every scrolls
            AxSonicClickPro14.ButtonTheme = CType(AxSonicClickPro14.z_ButtonTheme + 1, SonicClickProButton.ButtonThemesSC)

        Else

            ' Mouse wheel scrolled down
            ' Decrement the value of the Button Theme by 1, for every scrolls
            AxSonicClickPro14.ButtonTheme = CType(AxSonicClickPro14.z_ButtonTheme - 1, SonicClickProButton.ButtonThemesSC)

        End If

        ' Set the Limit to the Maximum and Minimum numbers of Button Theming
        If (CInt(AxSonicClickPro14.z_ButtonTheme) < 0) Then
            ' These checks read the theme back after the step above, so the wrap works only if the
            ' control keeps the out-of-range value. Scrolling down from 0 gives -1, which wraps to
            ' 46.
            AxSonicClickPro14.ButtonTheme = CType(46, SonicClickProButton.ButtonThemesSC)
        End If
        ' Scrolling up from 46 gives 47, which wraps to 0. The low check runs first, and the 46 it
        ' sets never trips this one. Both bounds must change together if the theme count changes.
        If (CInt(AxSonicClickPro14.z_ButtonTheme) > 46) Then
            AxSonicClickPro14.ButtonTheme = CType(0, SonicClickProButton.ButtonThemesSC)
        End If

    End Sub

    '' -- Handles the Before Draw Event of the Theming Button
    Private Sub AxSonicClickPro14_BeforeDraw(ByVal sender As System.Object, ByVal e As AxSonicClickProButton.__SonicClickPro_BeforeDrawEvent) Handles AxSonicClickPro14.BeforeDraw

        ' Assign the Theme Name as the Caption for Theming Button
        AxSonicClickPro14.z_Caption = AxSonicClickPro14.ThemeName()

    End Sub

    '' -- Handles the Draw After Final Render Event of the Icon Size Button
    Private Sub AxSonicClickPro17_DrawAfterFinalRender(ByVal sender As System.Object, ByVal e As AxSonicClickProButton.__SonicClickPro_DrawAfterFinalRenderEvent) Handles AxSonicClickPro17.DrawAfterFinalRender

        ' Check for the Button State
        If e.buttonState = SonicClickProButton.ButtonStatesSC.selected Then

            ' Change the Icon Size When the Button is Selected
            AxSonicClickPro17.z_IconSize = 90


        Else

            ' Return to the Initial Icon Size
            AxSonicClickPro17.z_IconSize = 30

        End If

    End Sub

    '' -- Handles the Before Draw Event of the Spinning Button
    Private Sub AxSonicClickPro16_BeforeDraw(ByVal sender As System.Object, ByVal e As AxSonicClickProButton.__SonicClickPro_BeforeDrawEvent) Handles AxSonicClickPro16.BeforeDraw

        ' Check for the Button State
        If e.buttonState = SonicClickProButton.ButtonStatesSC.normal Then

            ' Change the Color Properties When State is Normal
            AxSonicClickPro16.z_CaptionColor = System.Drawing.Color.Red
            AxSonicClickPro16.z_BorderColor1 = System.Drawing.Color.Black

        End If
        ' These checks are separate rather than chained. In any state other than the three tested,
        ' the colours stay as the last matching draw set them.
        If e.buttonState = SonicClickProButton.ButtonStatesSC.selected Then

            ' Change the Color Properties When State is Selected
            AxSonicClickPro16.z_CaptionColor = System.Drawing.Color.Blue
            AxSonicClickPro16.z_BorderColor1 = System.Drawing.Color.Yellow

        End If
        If e.buttonState = SonicClickProButton.ButtonStatesSC.clicked Then

            ' Change the Color Properties When State is Clicked
            AxSonicClickPro16.z_CaptionColor = System.Drawing.Color.Green
            AxSonicClickPro16.z_BorderColor1 = System.Drawing.Color.Red

        End If

        ' Increasing the SIze of Arrow 
        AxSonicClickPro16.z_ArrowSize = 7

    End Sub

End Class
