Namespace iptb

    ''' <summary>
    ''' The product's IP address box: four octet fields. Text gives "a.b.c.d" ("..." when empty);
    ''' "" clears it and a dotted quad fills it. Leave fires when focus leaves the whole control.
    ''' </summary>
    Public Class IPTextBox
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' The octet boxes, in left-to-right order: index 0 is the first octet. The key handler
        ''' uses the index to find the next box.
        ''' </summary>
        Private vOctet(3) As System.Windows.Forms.TextBox

        Public Property ToolTipText As String = ""

        Public Sub New()
            Me.BackColor = System.Drawing.SystemColors.Window
            Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            Me.Size = New System.Drawing.Size(128, 18)
            ' Builds from right to left, so the fourth octet is added first. Each box sits 31
            ' pixels after the previous one, and a dot label fills the gap after every box except
            ' the last. For example, octet index 1 is at x=34 and its dot is at x=58.
            For i As Integer = 3 To 0 Step -1
                vOctet(i) = New System.Windows.Forms.TextBox
                vOctet(i).BorderStyle = System.Windows.Forms.BorderStyle.None
                vOctet(i).MaxLength = 3
                vOctet(i).TextAlign = System.Windows.Forms.HorizontalAlignment.Center
                vOctet(i).Width = 24
                vOctet(i).Location = New System.Drawing.Point(3 + i * 31, 1)
                AddHandler vOctet(i).KeyPress, AddressOf subOctetKeyPress
                Me.Controls.Add(vOctet(i))
                If i < 3 Then
                    Dim vDot As New System.Windows.Forms.Label
                    vDot.Text = "."
                    vDot.AutoSize = True
                    vDot.Location = New System.Drawing.Point(27 + i * 31, 1)
                    Me.Controls.Add(vDot)
                End If
            Next
        End Sub

        <System.ComponentModel.Browsable(True)> _
        Public Overrides Property Text() As String
            Get
                ' Always joins four fields with dots. Empty boxes give "...", and "10" in the
                ' first box alone gives "10...".
                Return vOctet(0).Text & "." & vOctet(1).Text & "." & vOctet(2).Text & "." & vOctet(3).Text
            End Get
            Set(ByVal value As String)
                ' Nothing is treated as empty. Only a value with exactly four dot-separated parts
                ' fills the boxes, with each part trimmed. Any other count, such as "1.2.3",
                ' clears all four boxes.
                Dim vPart() As String = Split(If(value, ""), ".")
                For i As Integer = 0 To 3
                    If vPart.Length = 4 Then vOctet(i).Text = Trim(vPart(i)) Else vOctet(i).Text = ""
                Next
            End Set
        End Property

        ' Digits only; "." or a third digit moves on to the next octet.
        Private Sub subOctetKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
            Dim vBox As System.Windows.Forms.TextBox = sender
            ' The handler is attached only to the four octet boxes, so the index is always 0 to 3.
            Dim vIndex As Integer = Array.IndexOf(vOctet, vBox)

            If e.KeyChar = "."c Then
                e.Handled = True
                ' The dot itself is swallowed. Focus moves on only from a box that is not empty
                ' and is not the last one.
                If vIndex < 3 And vBox.Text <> "" Then vOctet(vIndex + 1).Focus()
            ElseIf Char.IsDigit(e.KeyChar) Then
                ' When the box holds two digits and nothing is selected, the third digit is
                ' appended here and focus jumps to the next box. In the last box the key falls
                ' through to normal typing, which MaxLength caps at three.
                If vBox.SelectionLength = 0 And vBox.Text.Length = 2 And vIndex < 3 Then
                    vBox.Text &= e.KeyChar
                    e.Handled = True
                    vOctet(vIndex + 1).Focus()
                End If
            ElseIf Not Char.IsControl(e.KeyChar) Then
                ' Control characters such as Backspace pass through. Every other non-digit key is
                ' dropped.
                e.Handled = True
            End If
        End Sub

    End Class

End Namespace
