''' <summary>
''' Start of the panel: opens the board whose id is the first argument (0 when there is none) and
''' shows DIFForm for it until the window closes.
''' </summary>
Module Startup
    Public Sub Main(ByVal args() As String)
        Dim id As Short = 0
        If args.Length > 0 Then id = CShort(args(0))
        If Tusbdif_Device_Open(id) <> 0 Then
            MsgBox("デバイスをオープンできませんでした。")
            Exit Sub
        End If
        Dim form As New DIFForm
        form.DevId = id
        ' Set only after the form is constructed, so the INPUT handlers reach the board from now on.
        form.Enaopen = True
        Application.Run(form)
        Call Tusbdif_Device_Close(id)
    End Sub
End Module
