' A form of mouse-driven pickers that turn the pointer position over each picture box into values
' in text boxes: a weight and its 2.2 multiple, a height in centimetres split into feet and
' inches, a time of day, and a Celsius temperature with its Fahrenheit value. Every handler reads
' Control.MousePosition, which gives screen coordinates, so the fixed offsets depend on where the
' form sits. A timer refreshes a clock label, and Button1 closes the form.
Partial Public Class TolmatchNS
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

#End Region


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Now.ToLongTimeString() + " " + Now.ToLongDateString

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' These are scratch fields. Each handler overwrites its own fields before reading them, so no
    ''' value carries over from one event to the next.
    ''' </summary>
    Dim decVes As Decimal
    Dim decVesD As Decimal
    Dim decPoct As Decimal
    Dim intPoct As Int32
    Dim intHour As Int32, intMinute As Int32

    Dim decTempF As Decimal, decTempC As Decimal, decTempCD As Decimal
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        ' The whole part comes from the height above Y=520 and the fraction from the distance
        ' right of X=250. For example, Y=420 and X=300 give 100 + 0.5 = 100.5, and then 221.1
        ' after the 2.2 multiple.
        decVes = (Control.MousePosition.Y - 520) * (-1)
        decVesD = (Control.MousePosition.X - 250) * 0.01
        If decVes < 0 Then decVes = 0
        If decVesD < 0 Then decVesD = 0
        decVes = Convert.ToInt32(decVes)
        decVes = decVes + decVesD
        TextBox3.Text = decVes
        decVes = decVes * 2.2
        TextBox1.Text = decVes
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        ' Example: Y=320 gives 140 cm, 4 ft, remainder (140-122)/2.5 = 7.2 inches.
        decPoct = (Control.MousePosition.Y - 520) * (-1)
        decPoct = decPoct * 0.7
        If decPoct < 0 Then decPoct = 0
        If decPoct > 244 Then decPoct = 244
        ' The implicit conversion rounds the value. The inch remainder below therefore uses the
        ' rounded centimetres, while the feet come from the unrounded value.
        intPoct = decPoct
        TextBox4.Text = intPoct
        decPoct = decPoct / 30.5
        ' These steps truncate to whole feet and cap at 7; exact whole values already pass
        ' through unchanged.
        If decPoct > 0 And decPoct < 1 Then decPoct = 0
        If decPoct > 1 And decPoct < 2 Then decPoct = 1
        If decPoct > 2 And decPoct < 3 Then decPoct = 2
        If decPoct > 3 And decPoct < 4 Then decPoct = 3
        If decPoct > 4 And decPoct < 5 Then decPoct = 4
        If decPoct > 5 And decPoct < 6 Then decPoct = 5
        If decPoct > 6 And decPoct < 7 Then decPoct = 6
        If decPoct > 7 Then decPoct = 7
        TextBox2.Text = decPoct
        TextBox5.Text = (intPoct - decPoct * 30.5) / 2.5
    End Sub

    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        intHour = (Control.MousePosition.Y - 130) * (-1)
        ' CInt rounds halves to even. For example, Y=100 and X=535 give hour 15 and minute 20,
        ' shown as "15 : 20".
        intHour = CInt(intHour / 2)
        If intHour > 23 Then intHour = 23
        intMinute = CInt((Control.MousePosition.X - 495) / 2)
        If intMinute > 59 Then intMinute = 59
        If intMinute < 0 Then intMinute = 0
        If intHour < 0 Then intHour = 0
        TextBox6.Text = intHour & " : " & intMinute
        ' Only the minute gets a leading zero; the hour is never padded.
        If intMinute < 10 Then TextBox6.Text = intHour & " : " & "0" & intMinute
    End Sub

    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        decTempC = (Control.MousePosition.Y - 430) * (-0.4)
        decTempCD = (Control.MousePosition.X - 95) * (0.01)
        ' This also clears negative fractions left of X=95, so the fraction only adds to the value
        ' when X is above 105.
        If decTempCD <= 0.1 Then decTempCD = 0
        decTempC = Convert.ToInt32(decTempC)
        decTempC = decTempC + decTempCD
        ' For example, Y=380 and X=145 give 20 + 0.5 = 20.5 °C, which becomes 68.9 °F.
        decTempF = decTempC * 1.8 + 32
        TextBox8.Text = decTempC
        TextBox7.Text = decTempF
    End Sub
End Class
