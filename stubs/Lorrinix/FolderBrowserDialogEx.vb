' Stand-in for the maker's Lorrinix.Common FolderBrowserDialogEx: a disposable folder-picker dialog,
' here a thin wrapper over the Windows Forms FolderBrowserDialog with the members the program uses.
Namespace Global.Lorrinix

    Public Class FolderBrowserDialogEx
        Implements IDisposable

        Private ReadOnly m_Dialog As New FolderBrowserDialog

        Public Property SelectedPath As String
            Get
                Return m_Dialog.SelectedPath
            End Get
            Set(value As String)
                m_Dialog.SelectedPath = value
            End Set
        End Property

        Public Property Description As String
            Get
                Return m_Dialog.Description
            End Get
            Set(value As String)
                m_Dialog.Description = value
            End Set
        End Property

        Public Property ShowNewFolderButton As Boolean
            Get
                Return m_Dialog.ShowNewFolderButton
            End Get
            Set(value As Boolean)
                m_Dialog.ShowNewFolderButton = value
            End Set
        End Property

        Public Function ShowDialog() As DialogResult
            Return m_Dialog.ShowDialog()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Dialog.Dispose()
        End Sub

    End Class

End Namespace
