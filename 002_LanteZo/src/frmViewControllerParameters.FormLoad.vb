' Loads a parameter view that shows either the FH or the setpoint tab set, chosen by the numeric
' value of AVC5_avSet1_Mode. On load it runs a fixed sequence of AVC5_* and related routines, each
' followed by WaitTicker(10), then calls RefreshFHScreen or RefreshSPScreen. Both choices use the
' same threshold of 3, so the tabs shown match the screen refreshed.
Partial Public Class frmViewControllerParameters
    Inherits System.Windows.Forms.Form

    Public WithEvents tcControllerFHParameters As System.Windows.Forms.TabControl

    Private Sub lblDataRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub frmViewControllerParameters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This is a current classic controller parameter view form for both SP and FH mode

		'show the FH or the setpoint tabs
		if val(AVC5_avSet1_Mode) >= 3
			' Val gives 0 for a non-numeric mode, which selects the setpoint tabs; mode "3" or "4"
			' selects FH.
			tcControllerFHParameters.Visible=true
			tcControllerSetpointParameters.Visible=false
			else
			tcControllerSetpointParameters.Visible=true
			tcControllerFHParameters.Visible=false
		end if

		'hide date timestamp
		lblDateTimeStamp.Visible = False

		Call AVC5_aoScale_1()
		Call WaitTicker(10)

		Call AVC5_aoScale_2()
		Call WaitTicker(10)

		Call AVC5_aoScale_3()
		Call WaitTicker(10)

		Call AVC5_aoScale_4()
		Call WaitTicker(10)


        Call AVC5_aiScale_1()
        Call WaitTicker(10)

		Call AVC5_aiScale_2()
        Call WaitTicker(10)

		Call AVC5_aiScale_3()
        Call WaitTicker(10)

		Call AVC5_aiScale_4()
        Call WaitTicker(10)

		Call AVC5_AoCfg_1()
		Call WaitTicker(10)

		Call AVC5_AoCfg_2()
		Call WaitTicker(10)

		Call AVC5_AoCfg_3()
		Call WaitTicker(10)

		Call AVC5_AoCfg_4()
		Call WaitTicker(10)

		' The four aoScale routines run a second time, after the AoCfg calls.
		Call AVC5_aoScale_1()
		Call WaitTicker(10)

		Call AVC5_aoScale_2()
		Call WaitTicker(10)

		Call AVC5_aoScale_3()
		Call WaitTicker(10)

		Call AVC5_aoScale_4()
		Call WaitTicker(10)

        Call adjCfm()
        Call WaitTicker(10)

        Call version()
        Call WaitTicker(10)

		Call maxCfm()
		Call WaitTicker(10)

		Call AVC5_flUnits()
		Call WaitTicker(10)

		Call AVC5_filtc()
		Call WaitTicker(10)


		If Val(AVC5_avSet1_Mode) >= 3 Then
			Call RefreshFHScreen()
		Else
				Call RefreshSPScreen()
		End If

    End Sub

    Private Sub TabInputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabInputs.Click

    End Sub
End Class
