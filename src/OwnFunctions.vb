''' <summary>
''' Shared helpers that turn bytes into display text and switch the main form's side-selection
''' controls between the two sides.
''' </summary>
Module OwnFunctions
    Function validFile(ByVal filename As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Appends each byte's decimal text with no separator, so {1, 255} gives "1255". The result is
    ''' shown in a modal message box before it is returned, so every call waits until the user
    ''' closes that box.
    ''' </summary>
    Function returnHexValues(ByVal bytearray() As Byte) As String
        Dim hexstring As String = ""
        For i = 0 To bytearray.Length - 1
            hexstring = hexstring & bytearray(i)
        Next
        MessageBox.Show("Value: " & hexstring)
        Return hexstring
    End Function


    ''' <summary>
    ''' Side 0 makes the Allies button flat and disabled and enables the German button. Any other
    ''' value does the opposite. This matches keys 0 and 1 of returnSides.
    ''' </summary>
    Public Sub FlipSides(ByVal Side As Integer)
        If Side = 0 Then
            MainForm.btAllies.FlatStyle = FlatStyle.Flat
            MainForm.btAllies.Enabled = False
            MainForm.AlliesAxisPictureBox.Image = My.Resources.AlliesSide
            MainForm.btGerman.FlatStyle = FlatStyle.Standard
            MainForm.btGerman.Enabled = True

        Else
            MainForm.btAllies.FlatStyle = FlatStyle.Standard
            MainForm.btAllies.Enabled = True
            MainForm.AlliesAxisPictureBox.Image = My.Resources.AxisSide
            MainForm.btGerman.FlatStyle = FlatStyle.Flat
            MainForm.btGerman.Enabled = False

        End If
    End Sub


End Module
