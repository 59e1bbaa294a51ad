''' <summary>
''' Shows a borderless picture window that can be dragged from anywhere on its surface.
''' </summary>
Module Example
    WithEvents frm As New Form With {.FormBorderStyle = FormBorderStyle.None, .BackgroundImage = GetImage("subFormCloseNormal.png")}

    Sub Main()
        Application.Run(frm)
    End Sub

    Sub frm_MouseDown() Handles frm.MouseDown
        ReleaseCapture()
        ' Faking a title-bar press makes Windows move the form.
        SendMessage(frm.Handle, WM_NCLBUTTONDOWN, HTCAPTION, 0)
    End Sub
End Module
