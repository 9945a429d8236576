Imports System.Data.OleDb

Namespace ConnectIt_Configuration
<System.Runtime.InteropServices.ComVisible(False)> _
Public Class hitQWDBConnection

#Region "Variables"
	Private m_version As Integer = 4
	Private m_build As Integer = 15
	Private m_edition As String
	Protected m_isOnSQL As Boolean
	Private m_server As String
	Private m_login As String
	Private m_password As String
	Private m_dbName As String
	Protected m_dbOwner As String
	Protected m_con As OleDbConnection
	Private m_conString As String = ""
	Private m_connected As Boolean = False
#End Region

#Region "INITIALIZER"

	''' <summary>
	''' Initializes a new instance of the <see cref="T:ConnectIt_Configuration.hitQWDBConnection" /> class.
	''' </summary>
	''' <remarks>
	''' </remarks>
	Public Sub New(ByRef sEdition As String, _
								Optional ByVal bIsOnSQL As Boolean = False, _
								Optional ByRef sServer As String = "", _
								Optional ByRef sLogin As String = "", _
								Optional ByRef sPassword As String = "", _
								Optional ByRef sDBName As String = "", _
								Optional ByRef sDBOwner As String = "")
		m_edition = sEdition
		m_isOnSQL = bIsOnSQL
		m_server = sServer
		m_login = sLogin
		m_password = sPassword
		m_dbName = sDBName
		m_dbOwner = sDBOwner
	End Sub

#End Region

#Region "PUBLIC METHODS"

	''' <summary>
	''' Connects the specified Databases in the folder.
	''' </summary>
	''' <remarks>
	''' 	<para>
	''' <paramref name="sDatabase">   </paramref>
	'''   </para>
	''' </remarks>
	Public Function Connect(Optional ByRef sDatabase As String = "") As Boolean
		Connect = False

		' Reconnecting closes the previous connection first so it is not left open.
		If m_connected Then
			Disconnect()
		End If

		If m_isOnSQL Then
			m_conString = "Provider=SQLOLEDB;Server=" + m_server + ";Database=" + m_dbName + ";uid=" + m_login + ";pwd=" + m_password
		Else
			' Get QuoteWerks installation folder from registry
			Dim foldername As String = CStr(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\QuoteWerks\Version 4", "LastInstallationPath", ""))
			' A missing registry value comes back as "", which becomes "\", so the file is then
			' looked for at the drive root.
			If Right(foldername, 1) <> "\" Then
				foldername += "\"
			End If

			m_conString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source='" + foldername + sDatabase + "';User ID=;Persist Security Info=True"
		End If
		m_con = New OleDbConnection(m_conString)
		m_con.Open()
		' Set only after Open succeeds; if Open throws, Connect raises instead of returning False.
		m_connected = True
		Connect = True
	End Function

	''' <summary>
	''' Disconnects this Instance of the database
	''' </summary>
	''' <remarks></remarks>
	Public Function Disconnect() As Boolean
		Disconnect = False

		If m_connected Then
			m_con.Close()
			m_con.Dispose()
			m_conString = ""
			m_connected = False
		End If
		' Returns True even when nothing was connected.
		Disconnect = True
	End Function

	''' <summary>
	''' Tests if connection to Database can be opened
	''' </summary>
	''' <remarks>
	''' 	<para>
	'''	Connects to one of the database, if no record can be read, then returns false
	''' </para>
	'''  </remarks>
	Public Function TestConnection() As Boolean
		TestConnection = False
		Dim tempDB As String
		Dim oCmd As OleDbCommand
		Dim strSQL As String

		tempDB = "Vendors.mdb"
		' The file name matters only for Access; on SQL Server the database is m_dbName.
		If (Me.Connect(tempDB)) Then
			If (m_isOnSQL) Then
				strSQL = "SELECT COUNT(*) FROM " + m_dbOwner + ".Vendors"
			Else
				strSQL = "SELECT COUNT(*) FROM Vendors"
			End If
			oCmd = New OleDbCommand(strSQL, m_con)
			' COUNT(*) always returns one row, even for an empty table, so this is True whenever
			' the query runs; the count itself is never read.
			If (oCmd.ExecuteReader().HasRows) Then
				TestConnection = True
			End If
			oCmd.Connection.Close()
			Me.Disconnect()
		End If

	End Function

#End Region

End Class
End Namespace
