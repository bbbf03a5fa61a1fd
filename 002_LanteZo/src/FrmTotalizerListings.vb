' Requests the totalizer listing and shows the raw text in the rich text box, both on every
' activation of the form and when the refresh button is clicked. A placeholder message is shown
' first, then AimTotalizerList runs and AimTotalizerListing is copied into the box. On refresh,
' the same text is also split on commas into a local 20-by-7 grid.
#Region "Imports directives"
Imports System.IO.Ports
Imports NationalInstruments.UI.WindowsForms
Imports NationalInstruments.UI
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Math
#End Region


Public Class FrmTotalizerListings

    Dim columns() As String


    ''' <summary>
    ''' Because this handles Activated, the listing is requested again each time the form regains
    ''' focus, not only when it opens.
    ''' </summary>
    Private Sub FrmTotalizerListings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        rtbTotalizerListing.Text = ""
        ' The placeholder stays only until AimTotalizerList returns, because the listing then
        ' replaces it on this same thread.
        rtbTotalizerListing.Text = "Requesting List ....."
        AimTotalizerList()
        rtbTotalizerListing.Text = AimTotalizerListing


    End Sub

    Private Sub FrmTotalizerListings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = GetRelativePosition()
        rtbTotalizerListing.Text = ""
    End Sub

    Private Sub btnAimTotalizerListRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAimTotalizerListRefresh.Click
        Dim data(20, 7) As Object
        Dim row As Integer
        Dim column As Integer
        Dim X As Integer

        rtbTotalizerListing.Text = "Requesting List ....."
        AimTotalizerList()
        rtbTotalizerListing.Text = AimTotalizerListing

        ' Fields fill the grid row by row, seven per row, with X starting at 0; field 9, for
        ' example, goes to row 1, column 2.
        columns = AimTotalizerListing.Split(",")

        For row = 0 To 19
            For column = 0 To 6
                ' Scanning stops at the first field that contains "End of List", and that field is
                ' not stored.
                If InStr(columns(X), "End of List") Then Exit Sub

                data(row, column) = columns(X)
                X = X + 1
            Next
        Next
    End Sub
End Class
