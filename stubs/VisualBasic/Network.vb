' Stand-in for one member of Mono's Visual Basic runtime that fails here: with showUI True,
' My.Computer.Network.DownloadFile throws a NullReferenceException while it builds its progress
' dialog. The program's build adds this file only off Windows. It hands every download on to the
' runtime's own DownloadFile without the progress dialog.

Namespace My

    Partial Class MyComputer

        Private ReadOnly downloads As New NetworkWithoutProgressDialog

        Public Shadows ReadOnly Property Network As NetworkWithoutProgressDialog
            Get
                Return downloads
            End Get
        End Property

    End Class

    Friend Class NetworkWithoutProgressDialog
        Inherits Microsoft.VisualBasic.Devices.Network

        Public Overloads Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
            MyBase.DownloadFile(address, destinationFileName, userName, password, False, connectionTimeout, overwrite)
        End Sub

    End Class

End Namespace
