' Records an error in a log file next to the executable, asks the user whether to open it, and
' handles the form's disposal. AlertERROR first appends a delimited block to the log, holding the
' time, the section label and the message. Only then does it show a Yes/No prompt, so the entry
' already exists if the user opens the file.
Imports System.Threading.Thread
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Environment
Imports System.Math
Imports System.IntPtr
Imports System.Runtime.CompilerServices
Imports System.IO
Imports System.IO.IsolatedStorage
Imports System.Diagnostics
Imports J2i.Net.XInputWrapper
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.Win32.Registry
Imports System.Security.AccessControl

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

#Region "Error Handling"

#End Region

    Public Function AlertERROR(ByVal numERROR As String, ByVal NotifERROR As String) As String

        Dim MsgError As String
        Dim titolo As String
        ' AppendText creates the file if it does not exist yet, so the first error starts a new
        ' log.
        Dim dirError As String = Application.StartupPath + "\errorFile.log"

        MsgError = "Error! The program will continue." & vbCrLf & "Open, error log file?"
        MsgError = MsgError & vbCrLf & "[" & dirError & "]"
        titolo = "360ControL - Error -"

        Dim rispostaBTN As DialogResult

        ' The writer is closed before the prompt, so the entry is flushed to disk when the file is
        ' opened.
        Dim writeErr As StreamWriter = File.AppendText(dirError)
        writeErr.Write("----------------------------------------------------------------------------------")
        writeErr.WriteLine()
        writeErr.Write("Date: [ " & Date.Now & " ] | 360ControL - Main_Frm")
        writeErr.WriteLine()
        writeErr.Write("Error section [ " & numERROR & " ]")
        writeErr.WriteLine()
        writeErr.Write("Error message:" + vbCrLf + NotifERROR)
        writeErr.WriteLine()
        writeErr.Write("----------------------------------------------------------------------------------")
        writeErr.WriteLine()
        writeErr.Close()

        rispostaBTN = MessageBox.Show(MsgError, titolo, MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If rispostaBTN = DialogResult.Yes Then

            ' The shell opens the path with whatever program is associated with the .log
            ' extension.
            Process.Start(dirError)

        End If

        ' The section label is returned unchanged, whatever the user answered.
        Return numERROR

    End Function

#Region " Disposing "
    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base disposal runs even if disposing the components
        ' throws.
        Try
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub


#End Region ' Disposing

End Class
