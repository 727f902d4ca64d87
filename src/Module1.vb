' Holds the program's settings and starts the program. Main checks the runtime version, then runs
' the main form. LoadConfig and SaveConfig move the shared Config structure to and from Config.txt
' beside the executable, both through file number 1 and in the same field order, so the two must
' change together.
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
        Dim ViewMode As String
    End Structure

	Public ConfigPath As String = Application.StartupPath & "\Config.txt"
	Friend Config As CNF

	Public Sub LoadConfig()

		' The defaults are set first so they stay in effect when the file is missing or a read
		' fails partway.
		Config.Path1 = ""
        Config.Path2 = ""
        Config.SubFolders = True
        Config.ViewMode = "Synchronize"

		Try
			If File.Exists(ConfigPath) = True Then
                FileOpen(1, ConfigPath, OpenMode.Input)
                Input(1, Config.Path1)
                Input(1, Config.Path2)
                Input(1, Config.SubFolders)
                Input(1, Config.ViewMode)
			End If
		Catch ex As Exception
		End Try

		' This sits outside the Try so that file number 1 is closed even after a failed read.
		FileClose(1)

	End Sub

    Public Sub SaveConfig()

        If File.Exists(ConfigPath) = True Then
            File.Delete(ConfigPath)
        End If

        FileOpen(1, ConfigPath, OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)
        ' Write emits delimited values that Input can read back in this order.
        Write(1, Config.Path1)
        Write(1, Config.Path2)
        Write(1, Config.SubFolders)
        Write(1, Config.ViewMode)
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

    Sub VersionCheck()
        ' The program is built for the .NET Framework 4; on an older runtime it says so and ends.
        If Environment.Version.Major < 4 Then
            MsgBox("File Synchronizer needs the .NET Framework 4 or later.", vbCritical, "File Synchronizer")
            End
        End If
    End Sub

End Module
