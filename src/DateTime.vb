Public Class DateTime

#Region " Implementation of Panel as a Singleton "

    Private Shared panelInstance As DateTime

    ''' <summary>
    ''' Every caller gets the same panel, created on first call, so its labels carry over between
    ''' uses; a panel shown again starts its clock again.
    ''' </summary>
    Public Shared Function GetInstance() As DateTime
        If panelInstance Is Nothing Then
            panelInstance = New DateTime()
        Else
            panelInstance.tmrDateTime.Enabled = True
        End If
        Return panelInstance
    End Function

#End Region

    Private Sub DateTime_Leave(ByVal sender As Object, _
                ByVal e As System.EventArgs) _
                Handles Me.Leave
        ' Stops the one-second refresh once focus leaves the panel, until it is shown again.
        Me.tmrDateTime.Enabled = False
    End Sub

    Private Sub DateTime_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.lblTimeZone.Text = Info.TimeCurrentTimeZone
            Me.lblOffsetFromUTC.Text = Info.TimeUniversalTimeOffset & " Hours"

            Me.lblLocal.Text = "Local Date and Time:"
            Me.lblLocalDateTime.Text = _
                Info.TimeLocalDateTime.ToLongDateString & " " & _
                Info.TimeLocalDateTime.ToLongTimeString

            Me.lblUniversalDateTime.Text = _
                Info.TimeUniversalDateTime.ToLongDateString & " " & _
                Info.TimeUniversalDateTime.ToLongTimeString

            Me.lblDaylightStartDate.Text = _
                Info.TimeLocalDaylightStartDate.ToLongDateString
            Me.lblDaylightStartTime.Text = _
                 Info.TimeLocalDaylightStartTime.ToLongTimeString

            Me.lblDaylightEndDate.Text = _
                 Info.TimeLocalDaylightEndDate.ToLongDateString
            Me.lblDaylightEndTime.Text = _
                 Info.TimeLocalDaylightEndTime.ToLongTimeString

            If Info.TimeDaylightSavingsInEffect = True Then
                Me.lblDaylight.Text = "Daylight Savings Is In Effect"
            Else
                Me.lblDaylight.Text = "Daylight Savings Is Not In Effect"
            End If

            ' Enabled only after every label is filled, so if any read above throws, the clock
            ' labels are not refreshed until the panel is shown again.
            Me.tmrDateTime.Enabled = True

        Catch oEx As Exception
            MessageBox.Show( _
                "An error has occurred in the Operating Systems panel." _
                & vbNewLine & "The system returned the following information:" & _
                vbNewLine & "Source : " & oEx.Source & vbNewLine & "Description: " & _
                oEx.Message, My.Application.Info.Title, _
                MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    ''' <summary>
    ''' Runs every 1000 ms and refreshes only the two clock labels; the zone, offset and daylight
    ''' values keep what Load read.
    ''' </summary>
    Private Sub tmrDateTime_Tick(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles tmrDateTime.Tick
        Me.lblLocalDateTime.Text = _
             Info.TimeLocalDateTime.ToLongDateString & " " & _
             Info.TimeLocalDateTime.ToLongTimeString

        Me.lblUniversalDateTime.Text = _
            Info.TimeUniversalDateTime.ToLongDateString & " " & _
            Info.TimeUniversalDateTime.ToLongTimeString
    End Sub
End Class
