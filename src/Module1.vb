Imports System
Imports System.IO

Module Module1

	Structure FINFO
		Dim Name As String
		Dim FullName As String
		Dim Size As Long
		Dim LastWrite As Date
    End Structure

    Structure CNF
        Dim Path1 As String
        Dim Path2 As String
        Dim SubFolders As Boolean
    End Structure

	Public ConfigPath As String = Application.StartupPath & "\Config.txt"
	Friend Config As CNF

	Public Sub LoadConfig()

		' Defaults apply when Config.txt is missing.
		Config.Path1 = ""
        Config.Path2 = ""
        Config.SubFolders = True

		Try
			If File.Exists(ConfigPath) = True Then
                FileOpen(1, ConfigPath, OpenMode.Input)
                Input(1, Config.Path1)
                Input(1, Config.Path2)
                ' Must match SaveConfig's Write order; on a read error, this and later fields keep
                ' their defaults.
                Input(1, Config.SubFolders)
			End If
		Catch ex As Exception
		End Try

		' Outside the Try so file 1 closes even after a failed read.
		FileClose(1)

	End Sub

    Public Sub SaveConfig()

        If File.Exists(ConfigPath) = True Then
            File.Delete(ConfigPath)
        End If

        ' Shares file number 1 with LoadConfig.
        FileOpen(1, ConfigPath, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        Write(1, Config.Path1)
        Write(1, Config.Path2)
        Write(1, Config.SubFolders)
        FileClose(1)

    End Sub

    Public X, Y, Z As Integer
    Public S As String
    Public Cancelled As Boolean

    Sub Main()
        VersionCheck()
        Application.EnableVisualStyles()
        Application.Run(frmMain)
    End Sub

End Module
