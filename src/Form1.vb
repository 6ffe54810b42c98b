''' <summary>
''' Runs a timed splash screen: each Timer1 tick advances the shared counter i, which sets the
''' progress bar, the Label1 status text and the Label2 and Label3 lines. Once i reaches 500, the
''' form opens Form3 and hides itself.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Counts up across ticks from 0 in steps of 18, so the handover happens on tick 28 (28 × 18 =
    ''' 504).
    ''' </summary>
    Dim i As Integer
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        i = i + 18
        If (i >= 500) Then
            ' Stopping the timer first keeps later ticks from opening Form3 again.
            Timer1.Enabled = False
            Form3.Show()
            Me.Hide()
        Else
            ' Only set below 500, so the last value shown is 486.
            ProgressBar1.Value = i
        End If
        If (i < 10) Then
            Label1.Text = ""
        ElseIf (i < 100) Then
            Label1.Text = "ਯੂਨੀਕੋਡ ਫੌਂਟ ਕਨਰਵਰਟਰ ਚੱਲਣ ਲਈ ਤਿਆਰ ਹੋ ਰਿਹਾ ਹੈ."
        ElseIf (i < 180) Then
            Label1.Text = "ਯੂਨੀਕੋਡ ਫੌਂਟ ਕਨਰਵਰਟਰ ਚੱਲਣ ਲਈ ਤਿਆਰ ਹੋ ਰਿਹਾ ਹੈ......"
        ElseIf (i < 200) Then
            Label1.Text = "ਇੰਤਜ਼ਾਰ ਕਰੋ."
        ElseIf (i < 220) Then
            Label1.Text = "ਇੰਤਜ਼ਾਰ ਕਰੋ...."
        ElseIf (i < 350) Then
            Label1.Text = "ਫੌਂਟ ਲੋਡ ਹੋ ਰਹੇ ਹਨ."
        ElseIf (i < 400) Then
            Label1.Text = "ਫੌਂਟ ਲੋਡ ਹੋ ਰਹੇ ਹਨ....."
        ElseIf (i < 420) Then
            Label1.Text = "ਇੰਤਜ਼ਾਰ ਕਰੋ."
        ElseIf (i < 440) Then
            Label1.Text = "ਇੰਤਜ਼ਾਰ ਕਰੋ...."
        Else
            Label1.Text = "ਡਾਟਾ ਬੇਸ ਲੋਡ ਹੋ ਰਿਹਾ ਹੈ.."
        End If

        If (i < 250) Then
            Label3.Visible = True
            Label3.Text = "ਨਿਰਮਾਣ ਕਰਤਾ"
            Label2.Text = "ਡਾ. ਅਮਨ ਵਰਮਾ, ਪੰਜਾਬੀ ਵਿਭਾਗ"
        ElseIf (i < 410) Then

            Label2.Text = "ਸ. ਜਸਪਾਲ ਗਿੱਲ, ਗਣਿਤ ਵਿਭਾਗ"
        Else
            ' From tick 23 (i = 414), Label3 is hidden.
            Label3.Visible = False
            Label2.Text = "ਸਮਰਪਿਤ: ਸ. ਹਰਦੀਪ ਸੰਧੂ"
        End If


    End Sub

   
End Class
