'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
'This is an inheritance class from a RichTextBox that can purge any zoom
'while using an inheritance called WndProc and creating a know 
'compatibility problem. So, after building this VB Class, you can
'call your new rich text box “RTBNoZoom”, and Zooming should be removed.
'
'No changes to the main code are needed.
'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
Public Class RTBNoZoom
    Inherits System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' 522 is 0x20A, the Win32 WM_MOUSEWHEEL message.
    ''' </summary>
    Const WM_SCROLLWHEEL As Integer = 522  ' to get WM_SCROLLWHEEL
    Protected Overrides Sub WndProc(ByRef m As Message)
        ' Ctrl+wheel is dropped before the base control sees it, so no zoom happens, while a plain
        ' wheel still scrolls.
        If Not (m.Msg = WM_SCROLLWHEEL AndAlso ModifierKeys = Keys.Control) Then   ' if mod is control key + scroll wheel...
            MyBase.WndProc(m) ' Let original WndProc process any other messages
        End If
    End Sub
End Class
