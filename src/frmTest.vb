''' <summary>
''' Loads 99 buttons into LanriRio_Group1 in an L shape: a column of 50 going down and a row of 50
''' going right, both starting at button 0.
''' </summary>
Public Class frmTest

    Private Sub frmTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim arrButtons(49) As Button
        Dim i As Integer
        Dim j As Integer

        ' Button 0 is set up before the loops because each loop places a button from the one in
        ' slot i - 1.
        arrButtons(0) = New Button
        arrButtons(0).Top = 67
        arrButtons(0).Left = 1
        arrButtons(0).Text = "Button1"
        Me.LanriRio_Group1.Controls.Add(arrButtons(0))

        For i = 1 To 49
            arrButtons(i) = New Button
            arrButtons(i).Text = "Down " & CStr(i + 1)
            ' Each button sits 2 pixels below the one above it; with the default height of 23,
            ' button 1 gets Top 67 + 23 + 2 = 92.
            arrButtons(i).Top = arrButtons(i - 1).Top + arrButtons(i - 1).Height + 2
            arrButtons(i).Left = 1
            Me.LanriRio_Group1.Controls.Add(arrButtons(i))
        Next

        ' Reuses slots 1 to 49; the down buttons remain in the panel's Controls, and both rows
        ' start from button 0.
        For j = 1 To 49
            arrButtons(j) = New Button
            arrButtons(j).Text = "Right " & CStr(j + 1)
            arrButtons(j).Top = 67
            ' For j = 1, slot 0 still holds button 0, so the row begins at its right edge.
            arrButtons(j).Left = arrButtons(j - 1).Left + arrButtons(j - 1).Width + 2
            Me.LanriRio_Group1.Controls.Add(arrButtons(j))
        Next
    End Sub
End Class
