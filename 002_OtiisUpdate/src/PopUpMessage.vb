Module PopUpMessage

    '***************************************************************************************************
    '* PopUpMessage Module
    '***************************************************************************************************
    ' Used to to provide the generic popup dialogue rotine for displaying brief msg's to the user.
    ' The program has no way of determining if a form is already displayed hence only one of these
    ' generalised frmPopUp "dirty window's " can exist at anyone appplication time. As a result one 
    ' can only display one of these generlised message windows at one time.
    '***************************************************************************************************

    Public Sub DisplayPopUp(ByVal Icon As Integer, ByVal Msg As String)

        Globals.IconType = Icon
        Globals.PopUpMSG = Msg

        Dim popUp As New frmPopUp
        popUp.ShowDialog()

    End Sub

End Module
