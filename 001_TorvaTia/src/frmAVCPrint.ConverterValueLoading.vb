' Copies configuration values shown on the converter form onto the print form, so the print form
' holds a snapshot of one device's settings. The single routine gets the converter form's default
' instance through My.Forms. It then assigns each source control's Text to the print-form control
' of the same name, moving strings only, with no parsing, conversion or validation. A second,
' shorter pass fills the tbUI_ controls from the same converter sources, so several values appear
' twice on the print form. Both forms' controls must already exist and the call must run on their
' UI thread. Nothing keeps the two forms linked afterwards, so the routine has to run again to
' pick up newer converter values.
#Region "Imports"

Imports System.Data.DataTable
Imports System.Data.OleDb
Imports System.Data.Common
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

#End Region ' Imports

Partial Public Class frmAVCPrint
	Inherits System.Windows.Forms.Form

#Region "Subs and Functions"

	' ########################################################################################################
	''' <summary>
	''' Copy the configuration values shown on the converter form into the print form fields
	''' </summary>
	''' <remarks>
	''' </remarks>
	Private Sub loadConverterValues()

		' My.Forms.frmAVCConverter returns the project's default instance of the converter form.
		' If that instance was never created or has been disposed, the property builds a fresh
		' one, and every print field then receives that new form's designer-time text instead of
		' device values. The converter form therefore has to be shown and filled through its
		' default instance before this routine is called.
		Dim ConverterForm As frmAVCConverter = My.Forms.frmAVCConverter

		' Populate the print fields from the values shown on the converter form.
		Me.tbAVC6_TransmitterVersion.Text = ConverterForm.tbAVC6_TransmitterVersion.Text
		' Each line copies a String, and .NET strings are immutable, so the print field keeps a
		' snapshot: later edits on the converter form do not reach this form until the routine
		' runs again. Text such as "12.50", or an empty box, arrives exactly as shown, with no
		' rounding, trimming or default put in its place.
		Me.tbAVC6_CompileDate.Text = ConverterForm.tbAVC6_CompileDate.Text

		' Setting a TextBox's Text raises its TextChanged event when the new text differs from the
		' old. Any handler attached to a print-form box therefore runs during this sequence, in
		' the order of these lines. Such a handler that reads another print field sees that
		' field's previous value if the field is copied further down.
		Me.tbAVC6_DisplayVersion.Text = ConverterForm.tbAVC6_DisplayVersion.Text
		Me.tbAVC6_CpuIdNumber.Text = ConverterForm.tbAVC6_CpuIdNumber.Text
		Me.tbAVC6_CpuType.Text = ConverterForm.tbAVC6_CpuType.Text
		' The MAC address text is written here and again into tbUI_AVC6_macAddress in the last
		' section, both times read from the converter form.
		Me.tbAVC6_macAddress.Text = ConverterForm.tbAVC6_macAddress.Text

		' The four cavSetName fields share the suffixes 1 to 4 with the cavSet fields copied
		' further down. Source and target of every line must carry the same suffix, because the
		' name is the only thing that ties a value to its slot on the printout.
		Me.tbAVC6_cavSetName1.Text = ConverterForm.tbAVC6_cavSetName1.Text
		Me.tbAVC6_cavSetName2.Text = ConverterForm.tbAVC6_cavSetName2.Text
		Me.tbAVC6_cavSetName3.Text = ConverterForm.tbAVC6_cavSetName3.Text
		Me.tbAVC6_cavSetName4.Text = ConverterForm.tbAVC6_cavSetName4.Text

		' DevTagString is copied again at the end into tbUI_AVC6_DevTagString, from the
		' converter's box rather than from this form's field.
		Me.tbAVC6_DevTagString.Text = ConverterForm.tbAVC6_DevTagString.Text

		Me.tbAVC6_DevModelString.Text = ConverterForm.tbAVC6_DevModelString.Text

		' Text is the whole text shown in a combo box, which is the chosen list item's text when
		' an item is chosen. Assigning it picks the matching entry from this box's list.
		Me.cbAVC6_actuatorType.Text = ConverterForm.cbAVC6_actuatorType.Text

		' Every line overwrites its target, so an empty converter box clears the matching print
		' field instead of leaving a value from an earlier run. Only controls listed in this
		' routine are refreshed.
		Me.tbAVC6_ModelOptions.Text = ConverterForm.tbAVC6_ModelOptions.Text

		' DevMfrDate is copied as text without date parsing, so its format on the printout is
		' whatever the converter form displays, whatever the machine's regional settings.
		Me.tbAVC6_DevMfrDate.Text = ConverterForm.tbAVC6_DevMfrDate.Text
		' BACnetDeviceId travels as text; no range or numeric check is made on the identifier
		' here.
		Me.tbAVC6_BACnetDeviceId.Text = ConverterForm.tbAVC6_BACnetDeviceId.Text
		Me.tbAVC6_ElecSerialNumber.Text = ConverterForm.tbAVC6_ElecSerialNumber.Text
		' ActiveChannels is copied as display text; nothing in this routine uses it to decide
		' which of the later channel-related fields are copied, and every field is copied every
		' time.
		Me.tbAVC6_ActiveChannels.Text = ConverterForm.tbAVC6_ActiveChannels.Text
		Me.tbAVC6_BTTagNumber.Text = ConverterForm.tbAVC6_BTTagNumber.Text
		' bleEnabled and bleConfigured arrive as the converter's text rendering, whatever spelling
		' it shows, not as Boolean values. Code reading these print fields cannot rely on a fixed
		' form such as True or False.
		Me.tbAVC6_bleEnabled.Text = ConverterForm.tbAVC6_bleEnabled.Text
		Me.tbAVC6_bleConfigured.Text = ConverterForm.tbAVC6_bleConfigured.Text
		' The timeout values are copied as bare text; no unit is appended, so the printout shows a
		' unit only if the converter text already contains one.
		Me.tbAVC6_bleRequestsTimeout.Text = ConverterForm.tbAVC6_bleRequestsTimeout.Text
		Me.tbAVC6_resetBluetoothTimeout.Text = ConverterForm.tbAVC6_resetBluetoothTimeout.Text

		' AccuNetId stands alone between the Bluetooth-related fields and the scale blocks.
		Me.tbAVC6_AccuNetId.Text = ConverterForm.tbAVC6_AccuNetId.Text

		' Four aiScale blocks follow, numbered 1 to 4, each with the same 17 fields in the same
		' order. The order is FullScaleInput, Vref, four primary calibration values, Type with
		' TypeP1 to TypeP4, four secondary calibration values, then MinInput and MaxInput. Keeping
		' the blocks parallel lets a missing or misnumbered line be spotted by comparing them side
		' by side.
		Me.tbAVC6_aiScale1_FullScaleInput.Text = ConverterForm.tbAVC6_aiScale1_FullScaleInput.Text
		Me.tbAVC6_aiScale1_Vref.Text = ConverterForm.tbAVC6_aiScale1_Vref.Text
		' Each calibration point is two separate strings, an x line and a y line. Swapping an x
		' target with a y target would still compile and run, but would put the wrong coordinate
		' on the printout, so check both names on every line.
		Me.tbAVC6_aiScale1_PrimaryCal1x.Text = ConverterForm.tbAVC6_aiScale1_PrimaryCal1x.Text
		Me.tbAVC6_aiScale1_PrimaryCal1y.Text = ConverterForm.tbAVC6_aiScale1_PrimaryCal1y.Text
		Me.tbAVC6_aiScale1_PrimaryCal2x.Text = ConverterForm.tbAVC6_aiScale1_PrimaryCal2x.Text
		Me.tbAVC6_aiScale1_PrimaryCal2y.Text = ConverterForm.tbAVC6_aiScale1_PrimaryCal2y.Text
		Me.tbAVC6_aiScale1_Type.Text = ConverterForm.tbAVC6_aiScale1_Type.Text
		Me.tbAVC6_aiScale1_TypeP1.Text = ConverterForm.tbAVC6_aiScale1_TypeP1.Text
		Me.tbAVC6_aiScale1_TypeP2.Text = ConverterForm.tbAVC6_aiScale1_TypeP2.Text
		Me.tbAVC6_aiScale1_TypeP3.Text = ConverterForm.tbAVC6_aiScale1_TypeP3.Text
		Me.tbAVC6_aiScale1_TypeP4.Text = ConverterForm.tbAVC6_aiScale1_TypeP4.Text
		Me.tbAVC6_aiScale1_SecondaryCal1x.Text = ConverterForm.tbAVC6_aiScale1_SecondaryCal1x.Text
		Me.tbAVC6_aiScale1_SecondaryCal1y.Text = ConverterForm.tbAVC6_aiScale1_SecondaryCal1y.Text
		Me.tbAVC6_aiScale1_SecondaryCal2x.Text = ConverterForm.tbAVC6_aiScale1_SecondaryCal2x.Text
		Me.tbAVC6_aiScale1_SecondaryCal2y.Text = ConverterForm.tbAVC6_aiScale1_SecondaryCal2y.Text
		Me.tbAVC6_aiScale1_MinInput.Text = ConverterForm.tbAVC6_aiScale1_MinInput.Text
		Me.tbAVC6_aiScale1_MaxInput.Text = ConverterForm.tbAVC6_aiScale1_MaxInput.Text
		' aiScale2 repeats the aiScale1 field list exactly; only the digit after aiScale changes,
		' on both sides of each assignment.
		Me.tbAVC6_aiScale2_FullScaleInput.Text = ConverterForm.tbAVC6_aiScale2_FullScaleInput.Text
		Me.tbAVC6_aiScale2_Vref.Text = ConverterForm.tbAVC6_aiScale2_Vref.Text
		Me.tbAVC6_aiScale2_PrimaryCal1x.Text = ConverterForm.tbAVC6_aiScale2_PrimaryCal1x.Text
		Me.tbAVC6_aiScale2_PrimaryCal1y.Text = ConverterForm.tbAVC6_aiScale2_PrimaryCal1y.Text
		Me.tbAVC6_aiScale2_PrimaryCal2x.Text = ConverterForm.tbAVC6_aiScale2_PrimaryCal2x.Text
		Me.tbAVC6_aiScale2_PrimaryCal2y.Text = ConverterForm.tbAVC6_aiScale2_PrimaryCal2y.Text
		Me.tbAVC6_aiScale2_Type.Text = ConverterForm.tbAVC6_aiScale2_Type.Text
		Me.tbAVC6_aiScale2_TypeP1.Text = ConverterForm.tbAVC6_aiScale2_TypeP1.Text
		Me.tbAVC6_aiScale2_TypeP2.Text = ConverterForm.tbAVC6_aiScale2_TypeP2.Text
		Me.tbAVC6_aiScale2_TypeP3.Text = ConverterForm.tbAVC6_aiScale2_TypeP3.Text
		Me.tbAVC6_aiScale2_TypeP4.Text = ConverterForm.tbAVC6_aiScale2_TypeP4.Text
		Me.tbAVC6_aiScale2_SecondaryCal1x.Text = ConverterForm.tbAVC6_aiScale2_SecondaryCal1x.Text
		Me.tbAVC6_aiScale2_SecondaryCal1y.Text = ConverterForm.tbAVC6_aiScale2_SecondaryCal1y.Text
		Me.tbAVC6_aiScale2_SecondaryCal2x.Text = ConverterForm.tbAVC6_aiScale2_SecondaryCal2x.Text
		Me.tbAVC6_aiScale2_SecondaryCal2y.Text = ConverterForm.tbAVC6_aiScale2_SecondaryCal2y.Text
		Me.tbAVC6_aiScale2_MinInput.Text = ConverterForm.tbAVC6_aiScale2_MinInput.Text
		Me.tbAVC6_aiScale2_MaxInput.Text = ConverterForm.tbAVC6_aiScale2_MaxInput.Text
		' With 17 lines per scale, the four aiScale blocks make 68 assignments. A field added to
		' one block is not added to the others automatically.
		Me.tbAVC6_aiScale3_FullScaleInput.Text = ConverterForm.tbAVC6_aiScale3_FullScaleInput.Text
		Me.tbAVC6_aiScale3_Vref.Text = ConverterForm.tbAVC6_aiScale3_Vref.Text
		Me.tbAVC6_aiScale3_PrimaryCal1x.Text = ConverterForm.tbAVC6_aiScale3_PrimaryCal1x.Text
		Me.tbAVC6_aiScale3_PrimaryCal1y.Text = ConverterForm.tbAVC6_aiScale3_PrimaryCal1y.Text
		Me.tbAVC6_aiScale3_PrimaryCal2x.Text = ConverterForm.tbAVC6_aiScale3_PrimaryCal2x.Text
		Me.tbAVC6_aiScale3_PrimaryCal2y.Text = ConverterForm.tbAVC6_aiScale3_PrimaryCal2y.Text
		Me.tbAVC6_aiScale3_Type.Text = ConverterForm.tbAVC6_aiScale3_Type.Text
		Me.tbAVC6_aiScale3_TypeP1.Text = ConverterForm.tbAVC6_aiScale3_TypeP1.Text
		Me.tbAVC6_aiScale3_TypeP2.Text = ConverterForm.tbAVC6_aiScale3_TypeP2.Text
		Me.tbAVC6_aiScale3_TypeP3.Text = ConverterForm.tbAVC6_aiScale3_TypeP3.Text
		Me.tbAVC6_aiScale3_TypeP4.Text = ConverterForm.tbAVC6_aiScale3_TypeP4.Text
		Me.tbAVC6_aiScale3_SecondaryCal1x.Text = ConverterForm.tbAVC6_aiScale3_SecondaryCal1x.Text
		Me.tbAVC6_aiScale3_SecondaryCal1y.Text = ConverterForm.tbAVC6_aiScale3_SecondaryCal1y.Text
		Me.tbAVC6_aiScale3_SecondaryCal2x.Text = ConverterForm.tbAVC6_aiScale3_SecondaryCal2x.Text
		Me.tbAVC6_aiScale3_SecondaryCal2y.Text = ConverterForm.tbAVC6_aiScale3_SecondaryCal2y.Text
		Me.tbAVC6_aiScale3_MinInput.Text = ConverterForm.tbAVC6_aiScale3_MinInput.Text
		Me.tbAVC6_aiScale3_MaxInput.Text = ConverterForm.tbAVC6_aiScale3_MaxInput.Text
		' aiScale4 is the last input scale copied. No loop or index builds these control names, so
		' every scale exists only as its own written-out block.
		Me.tbAVC6_aiScale4_FullScaleInput.Text = ConverterForm.tbAVC6_aiScale4_FullScaleInput.Text
		Me.tbAVC6_aiScale4_Vref.Text = ConverterForm.tbAVC6_aiScale4_Vref.Text
		Me.tbAVC6_aiScale4_PrimaryCal1x.Text = ConverterForm.tbAVC6_aiScale4_PrimaryCal1x.Text
		Me.tbAVC6_aiScale4_PrimaryCal1y.Text = ConverterForm.tbAVC6_aiScale4_PrimaryCal1y.Text
		Me.tbAVC6_aiScale4_PrimaryCal2x.Text = ConverterForm.tbAVC6_aiScale4_PrimaryCal2x.Text
		Me.tbAVC6_aiScale4_PrimaryCal2y.Text = ConverterForm.tbAVC6_aiScale4_PrimaryCal2y.Text
		Me.tbAVC6_aiScale4_Type.Text = ConverterForm.tbAVC6_aiScale4_Type.Text
		Me.tbAVC6_aiScale4_TypeP1.Text = ConverterForm.tbAVC6_aiScale4_TypeP1.Text
		Me.tbAVC6_aiScale4_TypeP2.Text = ConverterForm.tbAVC6_aiScale4_TypeP2.Text
		Me.tbAVC6_aiScale4_TypeP3.Text = ConverterForm.tbAVC6_aiScale4_TypeP3.Text
		Me.tbAVC6_aiScale4_TypeP4.Text = ConverterForm.tbAVC6_aiScale4_TypeP4.Text
		Me.tbAVC6_aiScale4_SecondaryCal1x.Text = ConverterForm.tbAVC6_aiScale4_SecondaryCal1x.Text
		Me.tbAVC6_aiScale4_SecondaryCal1y.Text = ConverterForm.tbAVC6_aiScale4_SecondaryCal1y.Text
		Me.tbAVC6_aiScale4_SecondaryCal2x.Text = ConverterForm.tbAVC6_aiScale4_SecondaryCal2x.Text
		Me.tbAVC6_aiScale4_SecondaryCal2y.Text = ConverterForm.tbAVC6_aiScale4_SecondaryCal2y.Text
		Me.tbAVC6_aiScale4_MinInput.Text = ConverterForm.tbAVC6_aiScale4_MinInput.Text
		Me.tbAVC6_aiScale4_MaxInput.Text = ConverterForm.tbAVC6_aiScale4_MaxInput.Text

		' Four aoScale blocks follow, each with eight fields: the scale value itself,
		' FullScaleOutput, two calibration points as x/y pairs, then MinOutput and MaxOutput.
		' Unlike the aiScale names, these have no underscore between the scale number and the
		' field name (aoScale1Cal1x, not aoScale1_Cal1x), so text searches must allow for both
		' forms.
		Me.tbAVC6_aoScale1.Text = ConverterForm.tbAVC6_aoScale1.Text
		Me.tbAVC6_aoScale1FullScaleOutput.Text = ConverterForm.tbAVC6_aoScale1FullScaleOutput.Text
		Me.tbAVC6_aoScale1Cal1x.Text = ConverterForm.tbAVC6_aoScale1Cal1x.Text
		Me.tbAVC6_aoScale1Cal1y.Text = ConverterForm.tbAVC6_aoScale1Cal1y.Text
		Me.tbAVC6_aoScale1Cal2x.Text = ConverterForm.tbAVC6_aoScale1Cal2x.Text
		Me.tbAVC6_aoScale1Cal2y.Text = ConverterForm.tbAVC6_aoScale1Cal2y.Text
		Me.tbAVC6_aoScale1MinOutput.Text = ConverterForm.tbAVC6_aoScale1MinOutput.Text
		Me.tbAVC6_aoScale1MaxOutput.Text = ConverterForm.tbAVC6_aoScale1MaxOutput.Text
		' aoScale2 mirrors aoScale1 field for field.
		Me.tbAVC6_aoScale2.Text = ConverterForm.tbAVC6_aoScale2.Text
		Me.tbAVC6_aoScale2FullScaleOutput.Text = ConverterForm.tbAVC6_aoScale2FullScaleOutput.Text
		Me.tbAVC6_aoScale2Cal1x.Text = ConverterForm.tbAVC6_aoScale2Cal1x.Text
		Me.tbAVC6_aoScale2Cal1y.Text = ConverterForm.tbAVC6_aoScale2Cal1y.Text
		Me.tbAVC6_aoScale2Cal2x.Text = ConverterForm.tbAVC6_aoScale2Cal2x.Text
		Me.tbAVC6_aoScale2Cal2y.Text = ConverterForm.tbAVC6_aoScale2Cal2y.Text
		Me.tbAVC6_aoScale2MinOutput.Text = ConverterForm.tbAVC6_aoScale2MinOutput.Text
		Me.tbAVC6_aoScale2MaxOutput.Text = ConverterForm.tbAVC6_aoScale2MaxOutput.Text
		' aoScale3 keeps the same eight-field layout.
		Me.tbAVC6_aoScale3.Text = ConverterForm.tbAVC6_aoScale3.Text
		Me.tbAVC6_aoScale3FullScaleOutput.Text = ConverterForm.tbAVC6_aoScale3FullScaleOutput.Text
		Me.tbAVC6_aoScale3Cal1x.Text = ConverterForm.tbAVC6_aoScale3Cal1x.Text
		Me.tbAVC6_aoScale3Cal1y.Text = ConverterForm.tbAVC6_aoScale3Cal1y.Text
		Me.tbAVC6_aoScale3Cal2x.Text = ConverterForm.tbAVC6_aoScale3Cal2x.Text
		Me.tbAVC6_aoScale3Cal2y.Text = ConverterForm.tbAVC6_aoScale3Cal2y.Text
		Me.tbAVC6_aoScale3MinOutput.Text = ConverterForm.tbAVC6_aoScale3MinOutput.Text
		Me.tbAVC6_aoScale3MaxOutput.Text = ConverterForm.tbAVC6_aoScale3MaxOutput.Text
		' aoScale4 closes the output scales; like the input scales, it has no shared code with the
		' other blocks.
		Me.tbAVC6_aoScale4.Text = ConverterForm.tbAVC6_aoScale4.Text
		Me.tbAVC6_aoScale4FullScaleOutput.Text = ConverterForm.tbAVC6_aoScale4FullScaleOutput.Text
		Me.tbAVC6_aoScale4Cal1x.Text = ConverterForm.tbAVC6_aoScale4Cal1x.Text
		Me.tbAVC6_aoScale4Cal1y.Text = ConverterForm.tbAVC6_aoScale4Cal1y.Text
		Me.tbAVC6_aoScale4Cal2x.Text = ConverterForm.tbAVC6_aoScale4Cal2x.Text
		Me.tbAVC6_aoScale4Cal2y.Text = ConverterForm.tbAVC6_aoScale4Cal2y.Text
		Me.tbAVC6_aoScale4MinOutput.Text = ConverterForm.tbAVC6_aoScale4MinOutput.Text
		Me.tbAVC6_aoScale4MaxOutput.Text = ConverterForm.tbAVC6_aoScale4MaxOutput.Text

		' AoCfg1 to AoCfg4 each contribute four fields: the AoCfg value, Units, Mode and
		' UserSetting. Units and Mode are copied as display text, so the printout repeats whatever
		' wording or code the converter form shows rather than a looked-up label.
		Me.tbAVC6_AoCfg1.Text = ConverterForm.tbAVC6_AoCfg1.Text
		Me.tbAVC6_AoCfg1Units.Text = ConverterForm.tbAVC6_AoCfg1Units.Text
		Me.tbAVC6_AoCfg1Mode.Text = ConverterForm.tbAVC6_AoCfg1Mode.Text
		Me.tbAVC6_AoCfg1UserSetting.Text = ConverterForm.tbAVC6_AoCfg1UserSetting.Text
		Me.tbAVC6_AoCfg2.Text = ConverterForm.tbAVC6_AoCfg2.Text
		Me.tbAVC6_AoCfg2Units.Text = ConverterForm.tbAVC6_AoCfg2Units.Text
		Me.tbAVC6_AoCfg2Mode.Text = ConverterForm.tbAVC6_AoCfg2Mode.Text
		Me.tbAVC6_AoCfg2UserSetting.Text = ConverterForm.tbAVC6_AoCfg2UserSetting.Text
		Me.tbAVC6_AoCfg3.Text = ConverterForm.tbAVC6_AoCfg3.Text
		Me.tbAVC6_AoCfg3Units.Text = ConverterForm.tbAVC6_AoCfg3Units.Text
		Me.tbAVC6_AoCfg3Mode.Text = ConverterForm.tbAVC6_AoCfg3Mode.Text
		Me.tbAVC6_AoCfg3UserSetting.Text = ConverterForm.tbAVC6_AoCfg3UserSetting.Text
		Me.tbAVC6_AoCfg4.Text = ConverterForm.tbAVC6_AoCfg4.Text
		Me.tbAVC6_AoCfg4Units.Text = ConverterForm.tbAVC6_AoCfg4Units.Text
		Me.tbAVC6_AoCfg4Mode.Text = ConverterForm.tbAVC6_AoCfg4Mode.Text
		Me.tbAVC6_AoCfg4UserSetting.Text = ConverterForm.tbAVC6_AoCfg4UserSetting.Text

		' Only two diCfg blocks exist, numbered 0 and 1, unlike the 1-based aiScale, aoScale and
		' AoCfg blocks. Each has two delays, Enable and LcdMessage. Both LcdMessage texts are also
		' copied into tbUI_ fields at the end.
		Me.tbAVC6_diCfg0ActiveInactiveDelay.Text = ConverterForm.tbAVC6_diCfg0ActiveInactiveDelay.Text
		Me.tbAVC6_diCfg0InactiveActiveDelay.Text = ConverterForm.tbAVC6_diCfg0InactiveActiveDelay.Text
		Me.tbAVC6_diCfg0Enable.Text = ConverterForm.tbAVC6_diCfg0Enable.Text
		Me.tbAVC6_diCfg0LcdMessage.Text = ConverterForm.tbAVC6_diCfg0LcdMessage.Text

		' diCfg1 uses the same four fields as diCfg0 in the same order.
		Me.tbAVC6_diCfg1ActiveInactiveDelay.Text = ConverterForm.tbAVC6_diCfg1ActiveInactiveDelay.Text
		Me.tbAVC6_diCfg1InactiveActiveDelay.Text = ConverterForm.tbAVC6_diCfg1InactiveActiveDelay.Text
		Me.tbAVC6_diCfg1Enable.Text = ConverterForm.tbAVC6_diCfg1Enable.Text
		Me.tbAVC6_diCfg1LcdMessage.Text = ConverterForm.tbAVC6_diCfg1LcdMessage.Text

		' cavSet1 to cavSet4 are the values whose cavSetName labels were copied near the top,
		' matched only by their suffixes.
		Me.tbAVC6_cavSet1.Text = ConverterForm.tbAVC6_cavSet1.Text
		Me.tbAVC6_cavSet2.Text = ConverterForm.tbAVC6_cavSet2.Text
		Me.tbAVC6_cavSet3.Text = ConverterForm.tbAVC6_cavSet3.Text
		Me.tbAVC6_cavSet4.Text = ConverterForm.tbAVC6_cavSet4.Text

		' Ki calibration has a low and a high point, each made of a Dp value and an Integral
		' value, with the KiCalFilter field copied after the four of them.
		Me.tbAVC6_KiCalLowDp.Text = ConverterForm.tbAVC6_KiCalLowDp.Text
		Me.tbAVC6_KiCalLowIntegral.Text = ConverterForm.tbAVC6_KiCalLowIntegral.Text
		Me.tbAVC6_KiCalHighDp.Text = ConverterForm.tbAVC6_KiCalHighDp.Text
		Me.tbAVC6_KiCalHighIntegral.Text = ConverterForm.tbAVC6_KiCalHighIntegral.Text

		Me.tbAVC6_KiCalFilter.Text = ConverterForm.tbAVC6_KiCalFilter.Text

		' The Kp block repeats the Ki block's shape: low point, high point, then KpCalFilter.
		Me.tbAVC6_KpCalLowDp.Text = ConverterForm.tbAVC6_KpCalLowDp.Text
		Me.tbAVC6_KpCalLowIntegral.Text = ConverterForm.tbAVC6_KpCalLowIntegral.Text
		Me.tbAVC6_KpCalHighDp.Text = ConverterForm.tbAVC6_KpCalHighDp.Text
		Me.tbAVC6_KpCalHighIntegral.Text = ConverterForm.tbAVC6_KpCalHighIntegral.Text

		Me.tbAVC6_KpCalFilter.Text = ConverterForm.tbAVC6_KpCalFilter.Text

		' Six doSet fields follow. The two names ending in Mins and the SashClosedLedColor value
		' are copied as plain text, so the printout shows them in the converter form's own
		' notation.
		Me.tbAVC6_doSetValue.Text = ConverterForm.tbAVC6_doSetValue.Text
		Me.tbAVC6_doSetMinVolHighFvDevPercent.Text = ConverterForm.tbAVC6_doSetMinVolHighFvDevPercent.Text
		Me.tbAVC6_doSetMinVolHighFvTimeout.Text = ConverterForm.tbAVC6_doSetMinVolHighFvTimeout.Text
		Me.tbAVC6_doSetReBeepIntervalMins.Text = ConverterForm.tbAVC6_doSetReBeepIntervalMins.Text
		Me.tbAVC6_doSetReBeepExpMins.Text = ConverterForm.tbAVC6_doSetReBeepExpMins.Text
		Me.tbAVC6_doSetSashClosedLedColor.Text = ConverterForm.tbAVC6_doSetSashClosedLedColor.Text

		' vavCfg0 to vavCfg3 follow, zero-based, with 29 fields each. Each starts with Setpoint,
		' CfmMinVol and CfmMaxVol. Then come five alarm groups, Cfm, CfmDev, Fv, FvDev and
		' SashPosition, each with InDelay, OutDelay, LowerLimit, UpperLimit and Enable.
		' RelayInverted comes last, making 3 + 25 + 1 = 29.
		Me.tbAVC6_vavCfg0Setpoint.Text = ConverterForm.tbAVC6_vavCfg0Setpoint.Text
		Me.tbAVC6_vavCfg0CfmMinVol.Text = ConverterForm.tbAVC6_vavCfg0CfmMinVol.Text
		Me.tbAVC6_vavCfg0CfmMaxVol.Text = ConverterForm.tbAVC6_vavCfg0CfmMaxVol.Text
		' Within every vavCfg alarm group the in-delay line comes before the out-delay line, and
		' the lower limit before the upper limit, followed by Enable.
		Me.tbAVC6_vavCfg0CfmAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg0CfmAlarmInDelay.Text
		Me.tbAVC6_vavCfg0CfmAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg0CfmAlarmOutDelay.Text
		Me.tbAVC6_vavCfg0CfmAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg0CfmAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg0CfmAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg0CfmAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg0CfmAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg0CfmAlarmEnable.Text
		Me.tbAVC6_vavCfg0CfmDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg0CfmDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg0CfmDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg0CfmDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg0CfmDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg0CfmDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg0CfmDevAlarmEnable.Text
		Me.tbAVC6_vavCfg0FvAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg0FvAlarmInDelay.Text
		Me.tbAVC6_vavCfg0FvAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg0FvAlarmOutDelay.Text
		Me.tbAVC6_vavCfg0FvAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg0FvAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg0FvAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg0FvAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg0FvAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg0FvAlarmEnable.Text
		Me.tbAVC6_vavCfg0FvDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg0FvDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg0FvDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg0FvDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg0FvDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg0FvDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg0FvDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg0FvDevAlarmEnable.Text
		Me.tbAVC6_vavCfg0SashPositionAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg0SashPositionAlarmInDelay.Text
		Me.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg0SashPositionAlarmOutDelay.Text
		Me.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg0SashPositionAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg0SashPositionAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg0SashPositionAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg0SashPositionAlarmEnable.Text
		' RelayInverted ends each vavCfg block; the next block begins with its Setpoint.
		Me.tbAVC6_vavCfg0RelayInverted.Text = ConverterForm.tbAVC6_vavCfg0RelayInverted.Text

		' vavCfg1 repeats the vavCfg0 layout; only the digit after vavCfg changes.
		Me.tbAVC6_vavCfg1Setpoint.Text = ConverterForm.tbAVC6_vavCfg1Setpoint.Text
		Me.tbAVC6_vavCfg1CfmMinVol.Text = ConverterForm.tbAVC6_vavCfg1CfmMinVol.Text
		Me.tbAVC6_vavCfg1CfmMaxVol.Text = ConverterForm.tbAVC6_vavCfg1CfmMaxVol.Text
		Me.tbAVC6_vavCfg1CfmAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg1CfmAlarmInDelay.Text
		Me.tbAVC6_vavCfg1CfmAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg1CfmAlarmOutDelay.Text
		Me.tbAVC6_vavCfg1CfmAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg1CfmAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg1CfmAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg1CfmAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg1CfmAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg1CfmAlarmEnable.Text
		Me.tbAVC6_vavCfg1CfmDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg1CfmDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg1CfmDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg1CfmDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg1CfmDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg1CfmDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg1CfmDevAlarmEnable.Text
		Me.tbAVC6_vavCfg1FvAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg1FvAlarmInDelay.Text
		Me.tbAVC6_vavCfg1FvAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg1FvAlarmOutDelay.Text
		Me.tbAVC6_vavCfg1FvAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg1FvAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg1FvAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg1FvAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg1FvAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg1FvAlarmEnable.Text
		Me.tbAVC6_vavCfg1FvDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg1FvDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg1FvDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg1FvDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg1FvDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg1FvDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg1FvDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg1FvDevAlarmEnable.Text
		Me.tbAVC6_vavCfg1SashPositionAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg1SashPositionAlarmInDelay.Text
		Me.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg1SashPositionAlarmOutDelay.Text
		Me.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg1SashPositionAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg1SashPositionAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg1SashPositionAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg1SashPositionAlarmEnable.Text
		Me.tbAVC6_vavCfg1RelayInverted.Text = ConverterForm.tbAVC6_vavCfg1RelayInverted.Text

		' vavCfg2 keeps the same 29-field layout.
		Me.tbAVC6_vavCfg2Setpoint.Text = ConverterForm.tbAVC6_vavCfg2Setpoint.Text
		Me.tbAVC6_vavCfg2CfmMinVol.Text = ConverterForm.tbAVC6_vavCfg2CfmMinVol.Text
		Me.tbAVC6_vavCfg2CfmMaxVol.Text = ConverterForm.tbAVC6_vavCfg2CfmMaxVol.Text
		Me.tbAVC6_vavCfg2CfmAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg2CfmAlarmInDelay.Text
		Me.tbAVC6_vavCfg2CfmAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg2CfmAlarmOutDelay.Text
		Me.tbAVC6_vavCfg2CfmAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg2CfmAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg2CfmAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg2CfmAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg2CfmAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg2CfmAlarmEnable.Text
		Me.tbAVC6_vavCfg2CfmDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg2CfmDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg2CfmDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg2CfmDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg2CfmDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg2CfmDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg2CfmDevAlarmEnable.Text
		Me.tbAVC6_vavCfg2FvAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg2FvAlarmInDelay.Text
		Me.tbAVC6_vavCfg2FvAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg2FvAlarmOutDelay.Text
		Me.tbAVC6_vavCfg2FvAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg2FvAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg2FvAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg2FvAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg2FvAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg2FvAlarmEnable.Text
		Me.tbAVC6_vavCfg2FvDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg2FvDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg2FvDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg2FvDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg2FvDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg2FvDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg2FvDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg2FvDevAlarmEnable.Text
		Me.tbAVC6_vavCfg2SashPositionAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg2SashPositionAlarmInDelay.Text
		Me.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg2SashPositionAlarmOutDelay.Text
		Me.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg2SashPositionAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg2SashPositionAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg2SashPositionAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg2SashPositionAlarmEnable.Text
		Me.tbAVC6_vavCfg2RelayInverted.Text = ConverterForm.tbAVC6_vavCfg2RelayInverted.Text

		' vavCfg3 is the last of the four zero-based vavCfg blocks, so the highest index is 3, not
		' 4.
		Me.tbAVC6_vavCfg3Setpoint.Text = ConverterForm.tbAVC6_vavCfg3Setpoint.Text
		Me.tbAVC6_vavCfg3CfmMinVol.Text = ConverterForm.tbAVC6_vavCfg3CfmMinVol.Text
		Me.tbAVC6_vavCfg3CfmMaxVol.Text = ConverterForm.tbAVC6_vavCfg3CfmMaxVol.Text
		Me.tbAVC6_vavCfg3CfmAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg3CfmAlarmInDelay.Text
		Me.tbAVC6_vavCfg3CfmAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg3CfmAlarmOutDelay.Text
		Me.tbAVC6_vavCfg3CfmAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg3CfmAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg3CfmAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg3CfmAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg3CfmAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg3CfmAlarmEnable.Text
		Me.tbAVC6_vavCfg3CfmDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg3CfmDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg3CfmDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg3CfmDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg3CfmDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg3CfmDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg3CfmDevAlarmEnable.Text
		Me.tbAVC6_vavCfg3FvAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg3FvAlarmInDelay.Text
		Me.tbAVC6_vavCfg3FvAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg3FvAlarmOutDelay.Text
		Me.tbAVC6_vavCfg3FvAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg3FvAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg3FvAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg3FvAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg3FvAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg3FvAlarmEnable.Text
		Me.tbAVC6_vavCfg3FvDevAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg3FvDevAlarmInDelay.Text
		Me.tbAVC6_vavCfg3FvDevAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg3FvDevAlarmOutDelay.Text
		Me.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg3FvDevAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg3FvDevAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg3FvDevAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg3FvDevAlarmEnable.Text
		Me.tbAVC6_vavCfg3SashPositionAlarmInDelay.Text = ConverterForm.tbAVC6_vavCfg3SashPositionAlarmInDelay.Text
		Me.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text = ConverterForm.tbAVC6_vavCfg3SashPositionAlarmOutDelay.Text
		Me.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text = ConverterForm.tbAVC6_vavCfg3SashPositionAlarmLowerLimit.Text
		Me.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text = ConverterForm.tbAVC6_vavCfg3SashPositionAlarmUpperLimit.Text
		Me.tbAVC6_vavCfg3SashPositionAlarmEnable.Text = ConverterForm.tbAVC6_vavCfg3SashPositionAlarmEnable.Text
		Me.tbAVC6_vavCfg3RelayInverted.Text = ConverterForm.tbAVC6_vavCfg3RelayInverted.Text

		' cfmAlrm and devAlrm each have the same seven fields. Here the out-delay is copied before
		' the in-delay, the reverse of the vavCfg alarm groups. Only the names link source and
		' target, so line order changes nothing in the result.
		Me.tbAVC6_cfmAlrmOutDelay.Text = ConverterForm.tbAVC6_cfmAlrmOutDelay.Text
		Me.tbAVC6_cfmAlrmInDelay.Text = ConverterForm.tbAVC6_cfmAlrmInDelay.Text
		Me.tbAVC6_cfmAlrmLowerThreshold.Text = ConverterForm.tbAVC6_cfmAlrmLowerThreshold.Text
		Me.tbAVC6_cfmAlrmUpperThreshold.Text = ConverterForm.tbAVC6_cfmAlrmUpperThreshold.Text
		Me.tbAVC6_cfmAlrmPolarity.Text = ConverterForm.tbAVC6_cfmAlrmPolarity.Text
		Me.tbAVC6_cfmAlrmEnabled.Text = ConverterForm.tbAVC6_cfmAlrmEnabled.Text
		' Status is copied like the settings, so the printout records the alarm status as the
		' converter form showed it at the moment of the call.
		Me.tbAVC6_cfmAlrmStatus.Text = ConverterForm.tbAVC6_cfmAlrmStatus.Text

		Me.tbAVC6_devAlrmOutDelay.Text = ConverterForm.tbAVC6_devAlrmOutDelay.Text
		Me.tbAVC6_devAlrmInDelay.Text = ConverterForm.tbAVC6_devAlrmInDelay.Text
		Me.tbAVC6_devAlrmLowerThreshold.Text = ConverterForm.tbAVC6_devAlrmLowerThreshold.Text
		Me.tbAVC6_devAlrmUpperThreshold.Text = ConverterForm.tbAVC6_devAlrmUpperThreshold.Text
		Me.tbAVC6_devAlrmPolarity.Text = ConverterForm.tbAVC6_devAlrmPolarity.Text
		Me.tbAVC6_devAlrmEnabled.Text = ConverterForm.tbAVC6_devAlrmEnabled.Text
		' devAlrmStatus, like cfmAlrmStatus, is a snapshot and is not refreshed unless the routine
		' runs again.
		Me.tbAVC6_devAlrmStatus.Text = ConverterForm.tbAVC6_devAlrmStatus.Text

		' The EnrgConsAlrm block has seven fields: State, Enabled, the sensor digital input, the
		' presence-detected state, the sash max-open trigger, and in-delay then out-delay.
		Me.tbAVC6_EnrgConsAlrmState.Text = ConverterForm.tbAVC6_EnrgConsAlrmState.Text
		Me.tbAVC6_EnrgConsAlrmEnabled.Text = ConverterForm.tbAVC6_EnrgConsAlrmEnabled.Text
		Me.tbAVC6_EnrgConsAlrmSensorDigitalInput.Text = ConverterForm.tbAVC6_EnrgConsAlrmSensorDigitalInput.Text
		Me.tbAVC6_EnrgConsAlrmPresenceDetectedState.Text = ConverterForm.tbAVC6_EnrgConsAlrmPresenceDetectedState.Text
		Me.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text = ConverterForm.tbAVC6_EnrgConsAlrmSashMaxOpenTrigger.Text
		Me.tbAVC6_EnrgConsAlrmInDelay.Text = ConverterForm.tbAVC6_EnrgConsAlrmInDelay.Text
		Me.tbAVC6_EnrgConsAlrmOutDelay.Text = ConverterForm.tbAVC6_EnrgConsAlrmOutDelay.Text

		' sashDef has 14 fields: dimension values whose names end in Ft, SashMode,
		' FvOpenAreaAdjust, four Raw opening limits, the sensor fault enable and VertSashSensors.
		' No dimension or Raw value is converted or checked against another here.
		Me.tbAVC6_sashDefMaxVertWidthFt.Text = ConverterForm.tbAVC6_sashDefMaxVertWidthFt.Text
		Me.tbAVC6_sashDefMaxVertHeightFt.Text = ConverterForm.tbAVC6_sashDefMaxVertHeightFt.Text
		Me.tbAVC6_sashDefAirFoilSlotHeightFt.Text = ConverterForm.tbAVC6_sashDefAirFoilSlotHeightFt.Text
		Me.tbAVC6_sashDefBypassSlotHeightFt.Text = ConverterForm.tbAVC6_sashDefBypassSlotHeightFt.Text
		Me.tbAVC6_sashDefMaxHorzWidthFt.Text = ConverterForm.tbAVC6_sashDefMaxHorzWidthFt.Text
		Me.tbAVC6_sashDefMaxHorzHeightFt.Text = ConverterForm.tbAVC6_sashDefMaxHorzHeightFt.Text
		Me.tbAVC6_sashDefSashMode.Text = ConverterForm.tbAVC6_sashDefSashMode.Text
		Me.tbAVC6_sashDefFvOpenAreaAdjust.Text = ConverterForm.tbAVC6_sashDefFvOpenAreaAdjust.Text
		' The four Raw fields come as maximum and minimum pairs, vertical before horizontal. A
		' maximum smaller than its minimum passes through unchanged.
		Me.tbAVC6_sashDefMaxVertOpenRaw.Text = ConverterForm.tbAVC6_sashDefMaxVertOpenRaw.Text
		Me.tbAVC6_sashDefMinVertOpenRaw.Text = ConverterForm.tbAVC6_sashDefMinVertOpenRaw.Text
		Me.tbAVC6_sashDefMaxHorzOpenRaw.Text = ConverterForm.tbAVC6_sashDefMaxHorzOpenRaw.Text
		Me.tbAVC6_sashDefMinHorzOpenRaw.Text = ConverterForm.tbAVC6_sashDefMinHorzOpenRaw.Text
		Me.tbAVC6_sashDefSashSensorFaultEnable.Text = ConverterForm.tbAVC6_sashDefSashSensorFaultEnable.Text
		Me.tbAVC6_sashDefVertSashSensors.Text = ConverterForm.tbAVC6_sashDefVertSashSensors.Text

		' avSet2 and avSet3 contribute one field each here; avSet1_Mode is copied separately near
		' the end of this section.
		Me.tbAVC6_avSet2_oosMinSashPercent.Text = ConverterForm.tbAVC6_avSet2_oosMinSashPercent.Text

		Me.tbAVC6_avSet3_oosVolCtrlStpt.Text = ConverterForm.tbAVC6_avSet3_oosVolCtrlStpt.Text

		' The suffixes _1_2 and _3_4 mark two parallel groups that recur below in CfmCal, maxCfm,
		' Hi_LoCutoffRatio and MinFreq. A line whose source and target suffixes differ would put
		' one group's value in the other's slot.
		Me.tbAVC6_LFECCutDisable_1_2.Text = ConverterForm.tbAVC6_LFECCutDisable_1_2.Text
		Me.tbAVC6_LFECCutEnable_1_2.Text = ConverterForm.tbAVC6_LFECCutEnable_1_2.Text
		Me.tbAVC6_LFECCutDisable_3_4.Text = ConverterForm.tbAVC6_LFECCutDisable_3_4.Text
		Me.tbAVC6_LFECCutEnable_3_4.Text = ConverterForm.tbAVC6_LFECCutEnable_3_4.Text
		Me.tbAVC6_HzToDisableLFEC1SideFlow.Text = ConverterForm.tbAVC6_HzToDisableLFEC1SideFlow.Text
		Me.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text = ConverterForm.tbAVC6_ValvePercentToDisableLFEC1SideFlow.Text

		' All four lfecOff values are copied before the four lfecOn values, each set numbered 1 to
		' 4.
		Me.tbAVC6_lfecOff1.Text = ConverterForm.tbAVC6_lfecOff1.Text
		Me.tbAVC6_lfecOff2.Text = ConverterForm.tbAVC6_lfecOff2.Text
		Me.tbAVC6_lfecOff3.Text = ConverterForm.tbAVC6_lfecOff3.Text
		Me.tbAVC6_lfecOff4.Text = ConverterForm.tbAVC6_lfecOff4.Text
		Me.tbAVC6_lfecOn1.Text = ConverterForm.tbAVC6_lfecOn1.Text
		Me.tbAVC6_lfecOn2.Text = ConverterForm.tbAVC6_lfecOn2.Text
		Me.tbAVC6_lfecOn3.Text = ConverterForm.tbAVC6_lfecOn3.Text
		Me.tbAVC6_lfecOn4.Text = ConverterForm.tbAVC6_lfecOn4.Text

		' actLimit supplies the low and high limits, then the ActuatorDeviationFaultPercent and
		' ActuatorFaultInDelay values.
		Me.tbAVC6_actLimit_lo.Text = ConverterForm.tbAVC6_actLimit_lo.Text
		Me.tbAVC6_actLimit_hi.Text = ConverterForm.tbAVC6_actLimit_hi.Text
		Me.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text = ConverterForm.tbAVC6_actLimit_ActuatorDeviationFaultPercent.Text
		Me.tbAVC6_actLimit_ActuatorFaultInDelay.Text = ConverterForm.tbAVC6_actLimit_ActuatorFaultInDelay.Text

		' actOvr carries two fields, Enabled and Position, copied as text like everything else.
		Me.tbAVC6_actOvr_Enabled.Text = ConverterForm.tbAVC6_actOvr_Enabled.Text
		Me.tbAVC6_actOvr_Position.Text = ConverterForm.tbAVC6_actOvr_Position.Text

		' Two parallel blocks follow. The first holds vlvId1 with adjCfm0, CfmCal0, the Ch1_2
		' calibration points and maxCfm1_2. The second holds vlvId2 with adjCfm1, CfmCal1, the
		' Ch3_4 points and maxCfm3_4. vlvId is 1-based while adjCfm and CfmCal are 0-based, so
		' within a block the 1 goes with the 0.
		Me.tbAVC6_vlvId1.Text = ConverterForm.tbAVC6_vlvId1.Text
		Me.tbAVC6_adjCfm0.Text = ConverterForm.tbAVC6_adjCfm0.Text
		Me.tbAVC6_cfmBiasSetValue.Text = ConverterForm.tbAVC6_cfmBiasSetValue.Text
		Me.tbAVC6_CfmCal0.Text = ConverterForm.tbAVC6_CfmCal0.Text
		' Each calibration point is a Hz value and a Cfm value, low point first, then high point.
		Me.tbAVC6_CfmCal0Ch1_2LowHz.Text = ConverterForm.tbAVC6_CfmCal0Ch1_2LowHz.Text
		Me.tbAVC6_CfmCal0Ch1_2LowCfm.Text = ConverterForm.tbAVC6_CfmCal0Ch1_2LowCfm.Text
		Me.tbAVC6_CfmCal0Ch1_2HighHz.Text = ConverterForm.tbAVC6_CfmCal0Ch1_2HighHz.Text
		Me.tbAVC6_CfmCal0Ch1_2HighCfm.Text = ConverterForm.tbAVC6_CfmCal0Ch1_2HighCfm.Text
		Me.tbAVC6_maxCfm1_2.Text = ConverterForm.tbAVC6_maxCfm1_2.Text

		' The second block repeats the first one's sequence with the other indices and the 3_4
		' suffix.
		Me.tbAVC6_vlvId2.Text = ConverterForm.tbAVC6_vlvId2.Text
		Me.tbAVC6_adjCfm1.Text = ConverterForm.tbAVC6_adjCfm1.Text
		Me.tbAVC6_cfmBiasSetValue.Text = ConverterForm.tbAVC6_cfmBiasSetValue.Text
		Me.tbAVC6_CfmCal1.Text = ConverterForm.tbAVC6_CfmCal1.Text
		Me.tbAVC6_CfmCal1Ch3_4LowHz.Text = ConverterForm.tbAVC6_CfmCal1Ch3_4LowHz.Text
		Me.tbAVC6_CfmCal1Ch3_4LowCfm.Text = ConverterForm.tbAVC6_CfmCal1Ch3_4LowCfm.Text
		Me.tbAVC6_CfmCal1Ch3_4HighHz.Text = ConverterForm.tbAVC6_CfmCal1Ch3_4HighHz.Text
		Me.tbAVC6_CfmCal1Ch3_4HighCfm.Text = ConverterForm.tbAVC6_CfmCal1Ch3_4HighCfm.Text
		Me.tbAVC6_maxCfm3_4.Text = ConverterForm.tbAVC6_maxCfm3_4.Text

		' DuctArea and flFactor stand alone, while Hi_LoCutoffRatio and MinFreq each come as a 1_2
		' and 3_4 pair.
		Me.tbAVC6_DuctArea.Text = ConverterForm.tbAVC6_DuctArea.Text
		Me.tbAVC6_Hi_LoCutoffRatio1_2.Text = ConverterForm.tbAVC6_Hi_LoCutoffRatio1_2.Text
		Me.tbAVC6_Hi_LoCutoffRatio3_4.Text = ConverterForm.tbAVC6_Hi_LoCutoffRatio3_4.Text
		Me.tbAVC6_MinFreq1_2.Text = ConverterForm.tbAVC6_MinFreq1_2.Text
		Me.tbAVC6_MinFreq3_4.Text = ConverterForm.tbAVC6_MinFreq3_4.Text
		Me.tbAVC6_flFactor.Text = ConverterForm.tbAVC6_flFactor.Text

		' The filter fields come in Displayed and Ao variants for Cfm, Fv and FaceOpenArea, plus
		' DisplayedFvSecondFilter. Visual Basic identifiers are case-insensitive, so spellings
		' such as AoCfmFilter and AOFvFilter are matched by the compiler regardless of
		' capitalisation.
		Me.tbAVC6_DisplayedCfmFilter.Text = ConverterForm.tbAVC6_DisplayedCfmFilter.Text
		Me.tbAVC6_AoCfmFilter.Text = ConverterForm.tbAVC6_AoCfmFilter.Text
		Me.tbAVC6_DisplayedFvFilter.Text = ConverterForm.tbAVC6_DisplayedFvFilter.Text
		Me.tbAVC6_AOFvFilter.Text = ConverterForm.tbAVC6_AOFvFilter.Text
		Me.tbAVC6_DisplayedFaceOpenAreaFilter.Text = ConverterForm.tbAVC6_DisplayedFaceOpenAreaFilter.Text
		Me.tbAVC6_AoFaceOpenAreaFilter.Text = ConverterForm.tbAVC6_AoFaceOpenAreaFilter.Text
		Me.tbAVC6_DisplayedFvSecondFilter.Text = ConverterForm.tbAVC6_DisplayedFvSecondFilter.Text
		' flPid covers seven fields: P, I, D, Action, DeadBand, BacPrioLvl and MinFlow, each
		' copied without numeric checks.
		Me.tbAVC6_flPid_P.Text = ConverterForm.tbAVC6_flPid_P.Text
		Me.tbAVC6_flPid_I.Text = ConverterForm.tbAVC6_flPid_I.Text
		Me.tbAVC6_flPid_D.Text = ConverterForm.tbAVC6_flPid_D.Text
		Me.tbAVC6_flPid_Action.Text = ConverterForm.tbAVC6_flPid_Action.Text
		Me.tbAVC6_flPid_DeadBand.Text = ConverterForm.tbAVC6_flPid_DeadBand.Text
		Me.tbAVC6_flPid_BacPrioLvl.Text = ConverterForm.tbAVC6_flPid_BacPrioLvl.Text
		Me.tbAVC6_flPid_MinFlow.Text = ConverterForm.tbAVC6_flPid_MinFlow.Text

		' The BacNet spelling here differs in case from BACnet elsewhere, which does not matter to
		' the compiler; the unit fields are copied as display text.
		Me.tbAVC6_BacNetVolUnits.Text = ConverterForm.tbAVC6_BacNetVolUnits.Text
		Me.tbAVC6_BacNetVelUnits.Text = ConverterForm.tbAVC6_BacNetVelUnits.Text
		Me.tbAVC6_DisplayVolUnits.Text = ConverterForm.tbAVC6_DisplayVolUnits.Text

		' FhDisplayMode and the two Ftune filter values are copied in sequence with no link
		' between them in this routine.
		Me.tbAVC6_FhDisplayMode.Text = ConverterForm.tbAVC6_FhDisplayMode.Text
		Me.tbAVC6_FtuneFilterMax.Text = ConverterForm.tbAVC6_FtuneFilterMax.Text
		Me.tbAVC6_FtunefAtFilterMax.Text = ConverterForm.tbAVC6_FtunefAtFilterMax.Text

		' BACnetSpeed is copied as text and is not checked against a list of allowed rates here.
		Me.tbAVC6_BACnetSpeed.Text = ConverterForm.tbAVC6_BACnetSpeed.Text

		' The BACnet device object name and description are also written into tbUI_ fields in the
		' last section.
		Me.tbAVC6_BACnetDeviceObjectName.Text = ConverterForm.tbAVC6_BACnetDeviceObjectName.Text
		Me.tbAVC6_BACnetDeviceObjectDescription.Text = ConverterForm.tbAVC6_BACnetDeviceObjectDescription.Text

		' Six FHSetpoint fields follow; only the Text field among them is copied again into the
		' tbUI_ section.
		Me.tbAVC6_BACnetFHSetpointValue.Text = ConverterForm.tbAVC6_BACnetFHSetpointValue.Text
		Me.tbAVC6_BACnetFHSetpointText.Text = ConverterForm.tbAVC6_BACnetFHSetpointText.Text
		Me.tbAVC6_BACnetFHSetpointDi1Enabled.Text = ConverterForm.tbAVC6_BACnetFHSetpointDi1Enabled.Text
		Me.tbAVC6_BACnetFHSetpointDi2Enabled.Text = ConverterForm.tbAVC6_BACnetFHSetpointDi2Enabled.Text
		Me.tbAVC6_BACnetFHSetpointDi1State.Text = ConverterForm.tbAVC6_BACnetFHSetpointDi1State.Text
		Me.tbAVC6_BACnetFHSetpointDi2State.Text = ConverterForm.tbAVC6_BACnetFHSetpointDi2State.Text

		' flSafeSet_bacNETDefaultStpt is the single flSafeSet field copied.
		Me.tbAVC6_flSafeSet_bacNETDefaultStpt.Text = ConverterForm.tbAVC6_flSafeSet_bacNETDefaultStpt.Text

		' purgeCfg contributes four fields; PurgeActive, like the alarm status fields, records the
		' converter form's display at call time.
		Me.tbAVC6_purgeCfgHowPurge.Text = ConverterForm.tbAVC6_purgeCfgHowPurge.Text
		Me.tbAVC6_purgeCfgPurgeAct.Text = ConverterForm.tbAVC6_purgeCfgPurgeAct.Text
		Me.tbAVC6_purgeCfgPurgeCfm.Text = ConverterForm.tbAVC6_purgeCfgPurgeCfm.Text
		Me.tbAVC6_purgeCfgPurgeActive.Text = ConverterForm.tbAVC6_purgeCfgPurgeActive.Text

		' avSet1_Mode and FlashCount are the last fields of the first section.
		Me.tbAVC6_avSet1_Mode.Text = ConverterForm.tbAVC6_avSet1_Mode.Text
		Me.tbAVC6_FlashCount.Text = ConverterForm.tbAVC6_FlashCount.Text

		' ###############################################################################################################
		'
		' UI Fields
		'
		' ###############################################################################################################

		Me.tbUI_AVC6_DevTagString.Text = ConverterForm.tbAVC6_DevTagString.Text
		' The tbUI_ fields read the converter form again instead of copying this form's fields set
		' above. Both copies of a value therefore equal the converter text at this moment, even if
		' a TextChanged handler altered the earlier print field.
		Me.tbUI_AVC6_BTTagNumber.Text = ConverterForm.tbAVC6_BTTagNumber.Text
		Me.tbUI_AVC6_macAddress.Text = ConverterForm.tbAVC6_macAddress.Text

		' The four cavSetName labels are repeated in the tbUI_ section with the same 1 to 4
		' suffixes.
		Me.tbUI_AVC6_cavSetName1.Text = ConverterForm.tbAVC6_cavSetName1.Text
		Me.tbUI_AVC6_cavSetName2.Text = ConverterForm.tbAVC6_cavSetName2.Text
		Me.tbUI_AVC6_cavSetName3.Text = ConverterForm.tbAVC6_cavSetName3.Text
		Me.tbUI_AVC6_cavSetName4.Text = ConverterForm.tbAVC6_cavSetName4.Text

		' The BACnet object name and description each appear twice on the print form, once above
		' and once here.
		Me.tbUI_AVC6_BACnetDeviceObjectName.Text = ConverterForm.tbAVC6_BACnetDeviceObjectName.Text
		Me.tbUI_AVC6_BACnetDeviceObjectDescription.Text = ConverterForm.tbAVC6_BACnetDeviceObjectDescription.Text

		' Of the FHSetpoint fields, only the Text value is repeated in this section.
		Me.tbUI_AVC6_BACnetFHSetpointText.Text = ConverterForm.tbAVC6_BACnetFHSetpointText.Text

		' Both valve identifiers are repeated, keeping the 1 and 2 suffixes of the source fields.
		Me.tbUI_AVC6_vlvId1.Text = ConverterForm.tbAVC6_vlvId1.Text
		Me.tbUI_AVC6_vlvId2.Text = ConverterForm.tbAVC6_vlvId2.Text

		' The two LcdMessage texts keep the zero-based diCfg numbering in their tbUI_ names.
		Me.tbUI_AVC6_diCfg0LcdMessage.Text = ConverterForm.tbAVC6_diCfg0LcdMessage.Text
		Me.tbUI_AVC6_diCfg1LcdMessage.Text = ConverterForm.tbAVC6_diCfg1LcdMessage.Text

		' This only clears the local variable. The converter form is neither closed nor disposed,
		' and its default instance stays reachable through My.Forms with all its values.
		ConverterForm = Nothing

	End Sub

#End Region

End Class
