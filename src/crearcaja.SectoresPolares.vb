Partial Public Class crearcaja
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' This runs on every pointer move over the chart. It shows the pixel position, finds which
    ''' 10-degree sector of the polar chart holds the pointer and turns that sector's box red, and
    ''' reads a level from the distance to the centre. Every box and label is rewritten on each
    ''' call, so the display depends only on the latest position, not on earlier moves.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        ' These show the raw pointer position in pixels, relative to the PictureBox's top-left
        ' corner rather than the chart centre. The Integer is turned into text implicitly, which
        ' needs Option Strict Off.
        Label43.Text = e.X
        ' e.Y is shown as the raw value, which grows downward. Only the local y below is flipped,
        ' so this label and the y used for the angle move in opposite directions. Both labels
        ' update on every move, even far outside the drawn chart, because nothing here checks the
        ' position first.
        Label44.Text = e.Y


        ' anglevar is the Atan result in whole degrees, -90 to 90, before it is folded into a full
        ' turn.
        Dim anglevar As Integer
        ' angle is a whole number of degrees from 0 to 360 inclusive, with 0 at straight up and
        ' values growing anticlockwise. The sector tests below compare against it.
        Dim angle As Integer
        ' x holds the horizontal offset from the centre, positive to the right. It feeds only the
        ' angle. The distance further down works out the same offsets again straight from e.X and
        ' e.Y, so a change to the centre or the axes has to be made in both places.
        Dim x As Integer
        ' y is positive above the centre. Its sign, together with the sign of x, picks which
        ' folding branch below turns anglevar into angle.
        Dim y As Integer
        ' Both the angle and the distance below measure from pixel (257, 257) of the PictureBox,
        ' so moving the chart centre means changing every 257 here and in the distance formula.
        ' Subtracting e.Y from 257 makes y grow upward, and the quadrant folding after Atan
        ' depends on that direction.
        x = e.X - 257
        ' Example: e.Y = 57 gives y = 200, a point 200 pixels above the centre, while e.Y = 457
        ' gives y = -200, a point 200 pixels below it.
        y = 257 - e.Y

        ' The centre pixel has no direction. Forcing anglevar to 0 here skips 0 / 0, which gives
        ' NaN, and NaN cannot be stored in the Integer anglevar.
        If (x = 0 And y = 0) Then
            ' Only the single pixel at (257, 257) takes this branch. Every other pixel in the x =
            ' 0 column still reaches Atan, with y / x as an infinity.
            anglevar = 0
        Else
            ' Integer operands under "/" give a Double, so x = 0 does not throw: y / x becomes
            ' positive or negative infinity, and Atan returns plus or minus a quarter turn.
            ' Multiplying by 360 and dividing by 6.28318530717958 (two pi) turns radians into
            ' degrees, in the range -90 to 90. Storing the result in an Integer rounds to the
            ' nearest whole degree, with halves going to the even neighbour, and compiles only
            ' with Option Strict Off. Example: x = -100, y = 100 gives Atan(-1) = -0.785 rad, so
            ' anglevar = -45.
            anglevar = 360 * Math.Atan(y / x) / 6.28318530717958
        End If

        ' Atan covers only a half turn, so each side is folded onto a 0 to 360 scale that starts
        ' at straight up and grows anticlockwise. Left of centre adds 90: straight left (anglevar
        ' 0) gives 90, up-left at -45 gives 45, and down-left at 45 gives 135, so the left half
        ' spans 0 to 180.
        If x < 0 Then
            ' Worked case near the top: x = -1, y = 200 gives y / x = -200, which converts to
            ' -89.71 degrees and is stored as -90, so angle = 0. Mirrored below, x = -1, y = -200
            ' gives 89.71, stored as 90, so angle = 180, the same value that straight down
            ' produces.
            angle = 180 + anglevar - 90
        Else : If x > 0 And y < 0 Then
                ' Right of centre and below it, anglevar runs from -90 to 0, so adding 270 gives
                ' 180 to 270. For example, x = 100, y = -100 gives -45 + 270 = 225.
                angle = 360 + anglevar - 90
            Else
                ' This covers the remaining cases: right of centre at or above the centre line,
                ' and x = 0. Straight right gives 270 and up-right at 45 gives 315. With x = 0,
                ' straight down gives -90 + 270 = 180, straight up gives 90 + 270 = 360, and the
                ' centre pixel, forced to 0 above, lands at 270.
                angle = anglevar + 270
            End If
        End If

        ' rango is the sector label as "low-high", without a degree sign. Every branch below
        ' assigns it, so it always holds a label when shown.
        Dim rango As String

' Sectors are tested in ascending order, with the lower bound included and the upper bound
' excluded, so each whole-degree angle from 0 to 359 matches exactly one branch. Every branch
' writes all 36 boxes, one red and the rest white, which clears the previous highlight without
' having to remember which box it was. Adding or renaming a box means editing every branch,
' including the fallback at the end. This first sector is the pointer just left of straight up.
If angle >= 0 And angle < 10 Then
  ' Angles 0 to 9 come from the left half, with anglevar -90 to -81, so the pointer is above the
  ' centre and only slightly to the left. Example: x = -20, y = 200 (pixel 237, 57) gives y / x =
  ' -10. That converts to -84.29 degrees and is stored as -84, so angle = 6.
  rango = "0-10"
  ' In each branch exactly one of the 36 assignments sets Red, and it is the box whose name
  ' carries the same two bounds as rango, here 0-10 and TextBox010. Keeping that pairing is what
  ' makes the shown label and the highlighted box agree.
  TextBox010.BackColor = System.Drawing.Color.Red
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White

Else
' Angles 10 to 19 come from the left half with anglevar -80 to -71, so the pointer is up and to
' the left, still nearer the vertical. Example: x = -50, y = 200 (pixel 207, 57) gives y / x = -4.
' That converts to -75.96 degrees and is stored as -76, so angle = 14.
If angle >= 10 And angle < 20 Then
  rango = "10-20"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.Red
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 20 to 29 come from the left half with anglevar -70 to -61. Example: x = -100, y = 200
' (pixel 157, 57) gives y / x = -2. That converts to -63.43 degrees and is stored as -63, so angle
' = 27 and this branch is taken.
If angle >= 20 And angle < 30 Then
  rango = "20-30"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.Red
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 30 to 39 come from the left half with anglevar -60 to -51. Example: x = -140, y = 200
' (pixel 117, 57) gives y / x = -1.4286. That converts to -55.01 degrees and is stored as -55, so
' angle = 35.
If angle >= 30 And angle < 40 Then
  rango = "30-40"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.Red
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 40 to 49 come from the left half with anglevar -50 to -41, around the up-left diagonal.
' Example: x = -190, y = 200 (pixel 67, 57) gives y / x = -1.0526. That converts to -46.47 degrees
' and is stored as -46, so angle = 44.
If angle >= 40 And angle < 50 Then
  rango = "40-50"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.Red
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 50 to 59 come from the left half with anglevar -40 to -31, so the pointer is now nearer
' the horizontal than the vertical. Example: x = -200, y = 140 (pixel 57, 117) gives y / x = -0.7.
' That converts to -34.99 degrees and is stored as -35, so angle = 55.
If angle >= 50 And angle < 60 Then
  rango = "50-60"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.Red
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 60 to 69 come from the left half with anglevar -30 to -21. Example: x = -200, y = 100
' (pixel 57, 157) gives y / x = -0.5. That converts to -26.57 degrees and is stored as -27, so
' angle = 63.
If angle >= 60 And angle < 70 Then
  rango = "60-70"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.Red
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 70 to 79 come from the left half with anglevar -20 to -11. Example: x = -200, y = 50
' (pixel 57, 207) gives y / x = -0.25. That converts to -14.04 degrees and is stored as -14, so
' angle = 76.
If angle >= 70 And angle < 80 Then
  rango = "70-80"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.Red
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
If angle >= 80 And angle < 90 Then
  rango = "80-90"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.Red
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Straight left of the centre gives angle 90, the first value of this sector.
If angle >= 90 And angle < 100 Then
  ' Angles 90 to 99 come from the left half with anglevar 0 to 9, so the pointer sits on or just
  ' below the horizontal. Example: x = -200, y = -20 (pixel 57, 277) gives y / x = 0.1. That
  ' converts to 5.71 degrees and is stored as 6, so angle = 96.
  rango = "90-100"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.Red
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 100 to 109 come from the left half with anglevar 10 to 19. Example: x = -200, y = -50
' (pixel 57, 307) gives y / x = 0.25. That converts to 14.04 degrees and is stored as 14, so angle
' = 104.
If angle >= 100 And angle < 110 Then
  rango = "100-110"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.Red
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 110 to 119 come from the left half with anglevar 20 to 29. Example: x = -200, y = -100
' (pixel 57, 357) gives y / x = 0.5. That converts to 26.57 degrees and is stored as 27, so angle
' = 117.
If angle >= 110 And angle < 120 Then
  rango = "110-120"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.Red
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 120 to 129 come from the left half with anglevar 30 to 39. Example: x = -200, y = -140
' (pixel 57, 397) gives y / x = 0.7. That converts to 34.99 degrees and is stored as 35, so angle
' = 125.
If angle >= 120 And angle < 130 Then
  rango = "120-130"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.Red
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 130 to 139 come from the left half with anglevar 40 to 49, around the down-left diagonal.
' Example: x = -200, y = -190 (pixel 57, 447) gives y / x = 0.95. That converts to 43.53 degrees
' and is stored as 44, so angle = 134.
If angle >= 130 And angle < 140 Then
  rango = "130-140"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.Red
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 140 to 149 come from the left half with anglevar 50 to 59, so the pointer is now nearer
' the vertical below the centre. Example: x = -140, y = -200 (pixel 117, 457) gives y / x =
' 1.4286. That converts to 55.01 degrees and is stored as 55, so angle = 145.
If angle >= 140 And angle < 150 Then
  rango = "140-150"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.Red
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 150 to 159 come from the left half with anglevar 60 to 69. Example: x = -100, y = -200
' (pixel 157, 457) gives y / x = 2. That converts to 63.43 degrees and is stored as 63, so angle =
' 153.
If angle >= 150 And angle < 160 Then
  rango = "150-160"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.Red
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 160 to 169 come from the left half with anglevar 70 to 79. Example: x = -50, y = -200
' (pixel 207, 457) gives y / x = 4. That converts to 75.96 degrees and is stored as 76, so angle =
' 166.
If angle >= 160 And angle < 170 Then
  rango = "160-170"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.Red
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 170 to 179 come from the left half with anglevar 80 to 89, just left of straight down.
' Example: x = -20, y = -200 (pixel 237, 457) gives y / x = 10. That converts to 84.29 degrees and
' is stored as 84, so angle = 174. A left-half anglevar that rounds to 90 gives 180 and falls to
' the next sector instead.
If angle >= 170 And angle < 180 Then
  rango = "170-180"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.Red
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Straight below the centre gives 180, so this sector starts at the bottom of the chart and runs
' toward the right.
If angle >= 180 And angle < 190 Then
  ' Angles 180 to 189 mostly come from the lower-right branch with anglevar -90 to -81. Example: x
  ' = 20, y = -200 (pixel 277, 457) gives y / x = -10, stored as -84, so angle = 186. A pointer
  ' just left of straight down, such as x = -1, y = -200, also lands here, at exactly 180.
  rango = "180-190"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.Red
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 190 to 199 come from the lower-right branch with anglevar -80 to -71. Example: x = 50, y
' = -200 (pixel 307, 457) gives y / x = -4. That converts to -75.96 degrees and is stored as -76,
' so angle = 194.
If angle >= 190 And angle < 200 Then
  rango = "190-200"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.Red
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 200 to 209 come from the lower-right branch with anglevar -70 to -61. Example: x = 100, y
' = -200 (pixel 357, 457) gives y / x = -2. That converts to -63.43 degrees and is stored as -63,
' so angle = 207.
If angle >= 200 And angle < 210 Then
  rango = "200-210"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.Red
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 210 to 219 come from the lower-right branch with anglevar -60 to -51. Example: x = 140, y
' = -200 (pixel 397, 457) gives y / x = -1.4286. That converts to -55.01 degrees and is stored as
' -55, so angle = 215.
If angle >= 210 And angle < 220 Then
  rango = "210-220"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.Red
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 220 to 229 come from the lower-right branch with anglevar -50 to -41, around the
' down-right diagonal. Example: x = 190, y = -200 (pixel 447, 457) gives y / x = -1.0526. That
' converts to -46.47 degrees and is stored as -46, so angle = 224.
If angle >= 220 And angle < 230 Then
  rango = "220-230"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.Red
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 230 to 239 come from the lower-right branch with anglevar -40 to -31, so the pointer is
' nearer the horizontal. Example: x = 200, y = -140 (pixel 457, 397) gives y / x = -0.7. That
' converts to -34.99 degrees and is stored as -35, so angle = 235.
If angle >= 230 And angle < 240 Then
  rango = "230-240"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.Red
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 240 to 249 come from the lower-right branch with anglevar -30 to -21. Example: x = 200, y
' = -100 (pixel 457, 357) gives y / x = -0.5. That converts to -26.57 degrees and is stored as
' -27, so angle = 243.
If angle >= 240 And angle < 250 Then
  rango = "240-250"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.Red
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 250 to 259 come from the lower-right branch with anglevar -20 to -11. Example: x = 200, y
' = -50 (pixel 457, 307) gives y / x = -0.25. That converts to -14.04 degrees and is stored as
' -14, so angle = 256.
If angle >= 250 And angle < 260 Then
  rango = "250-260"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.Red
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 260 to 269 come from the lower-right branch with anglevar -10 to -1, just below the
' horizontal on the right. Example: x = 200, y = -20 (pixel 457, 277) gives -5.71 degrees, stored
' as -6, so angle = 264. At x = 200, y = -1 the value rounds to 0 and angle becomes 270, the next
' sector.
If angle >= 260 And angle < 270 Then
  rango = "260-270"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.Red
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Straight right of the centre gives 270, and so does the centre pixel, so hovering on the exact
' centre highlights this sector.
If angle >= 270 And angle < 280 Then
  ' Angles 270 to 279 come from the upper-right branch with anglevar 0 to 9. Example: x = 200, y =
  ' 20 (pixel 457, 237) gives y / x = 0.1. That converts to 5.71 degrees and is stored as 6, so
  ' angle = 276.
  rango = "270-280"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.Red
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 280 to 289 come from the upper-right branch with anglevar 10 to 19. Example: x = 200, y =
' 50 (pixel 457, 207) gives y / x = 0.25. That converts to 14.04 degrees and is stored as 14, so
' angle = 284.
If angle >= 280 And angle < 290 Then
  rango = "280-290"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.Red
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 290 to 299 come from the upper-right branch with anglevar 20 to 29. Example: x = 200, y =
' 100 (pixel 457, 157) gives y / x = 0.5. That converts to 26.57 degrees and is stored as 27, so
' angle = 297.
If angle >= 290 And angle < 300 Then
  rango = "290-300"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.Red
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 300 to 309 come from the upper-right branch with anglevar 30 to 39. Example: x = 200, y =
' 140 (pixel 457, 117) gives y / x = 0.7. That converts to 34.99 degrees and is stored as 35, so
' angle = 305.
If angle >= 300 And angle < 310 Then
  rango = "300-310"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.Red
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
If angle >= 310 And angle < 320 Then
  rango = "310-320"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.Red
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 320 to 329 come from the upper-right branch with anglevar 50 to 59, so the pointer is
' nearer the vertical above the centre. Example: x = 140, y = 200 (pixel 397, 57) gives y / x =
' 1.4286. That converts to 55.01 degrees and is stored as 55, so angle = 325.
If angle >= 320 And angle < 330 Then
  rango = "320-330"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.Red
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 330 to 339 come from the upper-right branch with anglevar 60 to 69. Example: x = 100, y =
' 200 (pixel 357, 57) gives y / x = 2. That converts to 63.43 degrees and is stored as 63, so
' angle = 333.
If angle >= 330 And angle < 340 Then
  rango = "330-340"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.Red
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' Angles 340 to 349 come from the upper-right branch with anglevar 70 to 79. Example: x = 50, y =
' 200 (pixel 307, 57) gives y / x = 4. That converts to 75.96 degrees and is stored as 76, so
' angle = 346.
If angle >= 340 And angle < 350 Then
  rango = "340-350"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.Red
  TextBox350360.BackColor = System.Drawing.Color.White
Else
' This sector is just right of straight up. Its angles come from the right half, with anglevar of
' 80 to 89 after rounding.
If angle >= 350 And angle < 360 Then
  ' Example: x = 20, y = 200 (pixel 277, 57) gives y / x = 10. That converts to 84.29 degrees and
  ' is stored as 84, so angle = 354. Across straight up, this sector sits next to 0-10 on the
  ' left, and the two have different boxes.
  rango = "350-360"
  TextBox010.BackColor = System.Drawing.Color.White
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.Red
Else
  ' This branch runs only when angle falls outside 0 to 359. With the mapping above, that means
  ' exactly 360: the pointer is straight above the centre, or just right of it, close enough that
  ' anglevar rounds up to 90 (x = 1, y = 200 gives 89.71, which rounds to 90). The label then
  ' reads "0-10", and that sector's box turns red like the first sector.
  rango = "0-10"
  ' This is the same box as in the 0-10 branch. Moving from just left of straight up (angle 0 to
  ' 9) onto angle 360 therefore keeps TextBox010 red, while crossing further right into 350-360
  ' switches the highlight to TextBox350360.
  TextBox010.BackColor = System.Drawing.Color.Red
  TextBox1020.BackColor = System.Drawing.Color.White
  TextBox2030.BackColor = System.Drawing.Color.White
  TextBox3040.BackColor = System.Drawing.Color.White
  TextBox4050.BackColor = System.Drawing.Color.White
  TextBox5060.BackColor = System.Drawing.Color.White
  TextBox6070.BackColor = System.Drawing.Color.White
  TextBox7080.BackColor = System.Drawing.Color.White
  TextBox8090.BackColor = System.Drawing.Color.White
  TextBox90100.BackColor = System.Drawing.Color.White
  TextBox100110.BackColor = System.Drawing.Color.White
  TextBox110120.BackColor = System.Drawing.Color.White
  TextBox120130.BackColor = System.Drawing.Color.White
  TextBox130140.BackColor = System.Drawing.Color.White
  TextBox140150.BackColor = System.Drawing.Color.White
  TextBox150160.BackColor = System.Drawing.Color.White
  TextBox160170.BackColor = System.Drawing.Color.White
  TextBox170180.BackColor = System.Drawing.Color.White
  TextBox180190.BackColor = System.Drawing.Color.White
  TextBox190200.BackColor = System.Drawing.Color.White
  TextBox200210.BackColor = System.Drawing.Color.White
  TextBox210220.BackColor = System.Drawing.Color.White
  TextBox220230.BackColor = System.Drawing.Color.White
  TextBox230240.BackColor = System.Drawing.Color.White
  TextBox240250.BackColor = System.Drawing.Color.White
  TextBox250260.BackColor = System.Drawing.Color.White
  TextBox260270.BackColor = System.Drawing.Color.White
  TextBox270280.BackColor = System.Drawing.Color.White
  TextBox280290.BackColor = System.Drawing.Color.White
  TextBox290300.BackColor = System.Drawing.Color.White
  TextBox300310.BackColor = System.Drawing.Color.White
  TextBox310320.BackColor = System.Drawing.Color.White
  TextBox320330.BackColor = System.Drawing.Color.White
  TextBox330340.BackColor = System.Drawing.Color.White
  TextBox340350.BackColor = System.Drawing.Color.White
  TextBox350360.BackColor = System.Drawing.Color.White
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If
End If

        ' distancia is in chart units of 20 pixels. When the pixel distance is a whole multiple of
        ' 10, each band edge comes out exactly. For example, a pointer straight left at e.X = 47
        ' is exactly 210 pixels away, which gives exactly 10.5.
        Dim distancia As Single
        ' centroescala is the level in dB, always 0 or negative.
        Dim centroescala As Integer
        ' This is the distance from pixel (257, 257) in chart units of 20 pixels. Example: a
        ' pointer 100 pixels left of the centre and 100 above it is 141.4 pixels away, or 7.07
        ' units, which the table below reads as -8 dB. Squaring removes the sign of each offset,
        ' so the y flip used for the angle does not change the distance. The Double result is
        ' narrowed to Single, which also relies on Option Strict Off.
        distancia = Math.Sqrt(Math.Pow(e.X - 257, 2) + Math.Pow(257 - e.Y, 2)) / 20


        ' Distance is turned into a whole-decibel level that falls toward the centre. Beyond 11
        ' units (220 pixels) the level is 0 dB. From 11 units down to 6.5, each half unit costs 1
        ' dB, reaching -9. Below that the steps widen to 3 dB (-12, -15, -18), then come -25 and
        ' -30. Each band includes its outer edge and excludes its inner one, so exactly 10 units
        ' (200 pixels) reads -3. Every pointer position gets a level, including positions past the
        ' chart edge.
        If distancia > 11 Then
            ' This covers anything beyond 220 pixels. Example: the image's top-left pixel (0, 0)
            ' has offsets -257 and 257, which is 363.5 pixels or 18.17 units away, so it reads 0
            ' dB.
            centroescala = 0
        ElseIf (distancia <= 11 And distancia > 10.5) Then
            ' This covers 210 to 220 pixels, with 220 included. Example: straight up at e.Y = 42
            ' is 215 pixels, or 10.75 units, away, so it reads -1.
            centroescala = -1
        ElseIf (distancia <= 10.5 And distancia > 10) Then
            ' This covers 200 to 210 pixels, with 210 included. Example: straight left at e.X = 47
            ' is exactly 210 pixels, or 10.5 units, away. It is the outer edge, so it reads -2,
            ' not -1.
            centroescala = -2
        ElseIf (distancia <= 10 And distancia > 9.5) Then
            ' This covers 190 to 200 pixels. Example: straight up at e.Y = 62 is 195 pixels, or
            ' 9.75 units, away, so it reads -3.
            centroescala = -3
        ElseIf (distancia <= 9.5 And distancia > 9) Then
            ' This covers 180 to 190 pixels. Example: pixel (368, 109) has offsets 111 and 148,
            ' which is 185 pixels, or 9.25 units, away, so it reads -4.
            centroescala = -4
        ElseIf (distancia <= 9 And distancia > 8.5) Then
            ' This covers 170 to 180 pixels. Example: pixel (152, 397) has offsets -105 and -140,
            ' which is 175 pixels, or 8.75 units, away, so it reads -5.
            centroescala = -5
        ElseIf (distancia <= 8.5 And distancia > 8) Then
            ' This covers 160 to 170 pixels. Example: pixel (356, 125) has offsets 99 and 132,
            ' which is 165 pixels, or 8.25 units, away, so it reads -6.
            centroescala = -6
        ElseIf (distancia <= 8 And distancia > 7.5) Then
            ' This covers 150 to 160 pixels. Example: straight down at e.Y = 412 is 155 pixels, or
            ' 7.75 units, away, so it reads -7.
            centroescala = -7
        ElseIf (distancia <= 7.5 And distancia > 7) Then
            ' This covers 140 to 150 pixels. Example: straight right at e.X = 402 is 145 pixels,
            ' or 7.25 units, away, so it reads -8.
            centroescala = -8
        ElseIf (distancia <= 7 And distancia > 6.5) Then
            ' This covers 130 to 140 pixels and is the last 1 dB step. Example: offsets 81 and 108
            ' give 135 pixels, or 6.75 units, so the level is -9.
            centroescala = -9
        ElseIf (distancia <= 6.5 And distancia > 6) Then
            ' This covers 120 to 130 pixels, and here the level jumps from -9 straight to -12.
            ' Example: offsets 75 and 100 give 125 pixels, or 6.25 units, so it reads -12.
            centroescala = -12
        ElseIf (distancia <= 6 And distancia > 5.5) Then
            ' This covers 110 to 120 pixels. Example: straight left at e.X = 142 is 115 pixels, or
            ' 5.75 units, away, so it reads -15.
            centroescala = -15
        ElseIf (distancia <= 5.5 And distancia > 5) Then
            ' This covers 100 to 110 pixels. Example: offsets 63 and 84 give 105 pixels, or 5.25
            ' units, so it reads -18.
            centroescala = -18
        ElseIf (distancia <= 5 And distancia > 4.5) Then
            ' This covers 90 to 100 pixels, with the step here being 7 dB. Example: straight up at
            ' e.Y = 162 is 95 pixels, or 4.75 units, away, so it reads -25.
            centroescala = -25
        ElseIf (distancia <= 4.5 And distancia > 4) Then
            ' This band and every distance nearer the centre, down to the centre itself, read -30
            ' dB, so the level never drops below -30.
            centroescala = -30
        Else : centroescala = -30
        End If

        ' The same level is written to three controls and the sector to two, some with a unit and
        ' some without, so a format change has to be made in each one.
        Labelcentralangulo.Text = centroescala & "dB"
        ' Label4 gets the bare number, for example -12, with no unit. Anything that reads it back
        ' as a number gets only the level.
        Label4.Text = centroescala
        ' Label1 gets the sector label exactly as rango holds it, for example 120-130, with no
        ' degree sign.
        Label1.Text = rango
        ' angulo2 receives the level, not an angle. It puts a space before the unit, for example
        ' -7 dB, while Labelcentralangulo above shows -7dB.
        angulo2.Text = centroescala & " dB"
        ' nivel2 receives the sector with the º character appended, for example 270-280º. Of this
        ' pair, angulo2 carries the level and nivel2 the sector.
        nivel2.Text = rango & "º"


    End Sub


End Class
