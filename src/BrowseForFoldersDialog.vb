' BrowseForFoldersDialog.vb

Imports System.Windows.Forms.Design

Friend Class BrowseForFoldersDialog
	Private m_Description As String
	Private m_Path As String

#Region " Class FolderBrowser"

	''' <summary>
	''' Private wrapper that writes the chosen folder back into its parent dialog.
	''' </summary>
	Private Class FolderBrowser
		Inherits FolderNameEditor

		' This class inherits FolderNameEditor so that you can access the
		' nested FolderBrowser class. Mono leaves that class unimplemented, so
		' FolderBrowserDialog does its work here.

		Private parent As BrowseForFoldersDialog

		Public Sub New(ByVal parent As BrowseForFoldersDialog)
			Me.parent = parent
		End Sub

		Public Shadows Function ShowDialog() As DialogResult
			Dim fb As New FolderBrowserDialog()
			' Only the description is passed on; a Path set beforehand does not choose the
			' starting folder.
			fb.Description = Me.parent.m_Description

			Dim dr As DialogResult = fb.ShowDialog()
			If dr = DialogResult.OK Then
				' Path changes only on OK; after Cancel it keeps its earlier value.
				Me.parent.m_Path = fb.SelectedPath
			End If

			Return dr
		End Function
	End Class

#End Region

	' These properties simply serve to support your component level data
	' and provide a type safe means of accessing the underlying Windows API.

	Public Property Description() As String
		Get
			Return Me.m_Description
		End Get
		Set(ByVal Value As String)
			Me.m_Description = Value
		End Set
	End Property

	Public Property Path() As String
		Get
			Return Me.m_Path
		End Get
		Set(ByVal Value As String)
			Me.m_Path = Value
		End Set
	End Property

	' Here is where it counts. The ShowDialog method basically encapsulates
	' boilerplate code needed to call the Windows API.  This way the user
	' of the object has far less work to bother with.

	Public Function ShowDialog() As DialogResult
		' A new inner browser is made on each call and bound to this instance.
		Dim fb As New FolderBrowser(Me)
		Return fb.ShowDialog()
	End Function
End Class
