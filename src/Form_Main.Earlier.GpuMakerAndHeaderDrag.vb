' Reads the graphics adapter manufacturer names through WMI and lets the user drag the form by its
' header label or logo. Each lookup stores its result in a form field (GraphicsCardMfg or
' GraphicsCardMfg2) and returns that field. The drag handlers share MOUSE_Drag, MOUSE_X and
' MOUSE_Y: mouse-down sets the flag and records the cursor offset, mouse-move applies that offset
' while the flag is set, and mouse-up clears the flag.
Imports MetroSet_UI.Forms
Imports Newtonsoft.Json
Imports System.Management
Imports Microsoft.Win32

Partial Public Class Form_Main
    Inherits MetroSetForm

    Private Function Get_GPU_MFG() As String
        Try


            Using ObjectQuery1 As New ManagementObjectSearcher("SELECT AdapterCompatibility FROM Win32_VideoController")
                Using Results1 As ManagementObjectCollection = ObjectQuery1.Get
                    For Each objectQueryCollection1 As ManagementObject In Results1
                        GraphicsCardMfg = Convert.ToString(objectQueryCollection1.GetPropertyValue("AdapterCompatibility"))

                        ' Stops at the first adapter that reports a non-empty name. If every
                        ' adapter reports none, the field keeps the last empty value, and with no
                        ' adapters it keeps whatever it held before.
                        If String.IsNullOrEmpty(GraphicsCardMfg) = False Then
                            Exit For
                        End If

                    Next
                End Using
            End Using

        Catch ex As ManagementException
            ' A WMI failure is only shown to the user, and the method still returns the field's
            ' existing value.
            MessageBox.Show(ex.Message)

        End Try

        Return GraphicsCardMfg
    End Function


    Private Function Get_GPU_MFG2() As String
        Try


            ' Get the manufacturer of the second graphics card, when the machine has two or more cards
            Using ObjectQuery1 As New ManagementObjectSearcher("SELECT AdapterCompatibility FROM Win32_VideoController where deviceid = 'videocontroller2'")
                ' If no adapter has that DeviceID, the loop never runs and GraphicsCardMfg2 is
                ' returned unchanged.
                Using Results1 As ManagementObjectCollection = ObjectQuery1.Get
                    For Each objectQueryCollection1 As ManagementObject In Results1
                        GraphicsCardMfg2 = Convert.ToString(objectQueryCollection1.GetPropertyValue("AdapterCompatibility"))

                        If String.IsNullOrEmpty(GraphicsCardMfg2) = False Then
                            Exit For
                        End If

                    Next
                End Using
            End Using

        Catch ex As ManagementException
            MessageBox.Show(ex.Message)

        End Try

        Return GraphicsCardMfg2
    End Function

    Private Sub Get_SPU_DEVICES()
    End Sub

    Private Sub MetroSetLabel_HEADER_LABEL_MouseDown(sender As Object, e As MouseEventArgs) Handles MetroSetLabel_HEADER_LABEL.MouseDown, PictureBox_LOGO.MouseDown
        MOUSE_Drag = True

        ' Stores the cursor's offset from the form's top-left corner, so cursor X 150 with Left
        ' 100 gives MOUSE_X 50.
        MOUSE_X = Cursor.Position.X - Me.Left
        MOUSE_Y = Cursor.Position.Y - Me.Top

    End Sub

    Private Sub MetroSetLabel_HEADER_LABEL_MouseUp(sender As Object, e As MouseEventArgs) Handles MetroSetLabel_HEADER_LABEL.MouseUp, PictureBox_LOGO.MouseUp
        ' Clearing the flag ends the drag, so later moves over the header leave the form where it
        ' is.
        MOUSE_Drag = False
    End Sub

    Private Sub MetroSetLabel_HEADER_LABEL_MouseMove(sender As Object, e As MouseEventArgs) Handles MetroSetLabel_HEADER_LABEL.MouseMove, PictureBox_LOGO.MouseMove
        If MOUSE_Drag = True Then
            ' Subtracting the stored offset keeps the grabbed point under the cursor: cursor X 300
            ' minus 50 sets Left to 250.
            Me.Top = Cursor.Position.Y - MOUSE_Y
            Me.Left = Cursor.Position.X - MOUSE_X
        End If
    End Sub
End Class
