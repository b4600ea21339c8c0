' Stands in for My.Computer.Network.DownloadFile of the VB runtime in builds not made on Windows:
' Mono's runtime fails in the progress dialog that showUI True asks for, after it has removed the
' file to be overwritten. This hands the same download to the runtime without that dialog.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly NetworkWithoutDialog As New DialogFreeNetwork()

        Public Shadows ReadOnly Property Network As DialogFreeNetwork
            Get
                Return NetworkWithoutDialog
            End Get
        End Property
    End Class

    Friend Class DialogFreeNetwork
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(address As String, destinationFileName As String, userName As String, password As String,
                                        showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean,
                                        onUserCancel As FileIO.UICancelOption)
            MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite, onUserCancel)
        End Sub
    End Class

End Namespace
