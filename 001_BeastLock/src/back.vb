Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
''' <summary>
''' Full-screen backdrop sized to the virtual screen, either tinted or showing a placed picture, as
''' set in config.bst.
''' </summary>
Friend Class back
    Inherits System.Windows.Forms.Form
    Dim hBGWindow As Integer
    Dim pt As POINTAPI
    Dim nMousePosition As Integer

    Const SM_CXVIRTUALSCREEN As Short = 78
    Const SM_CYVIRTUALSCREEN As Short = 79
    Const SM_CMONITORS As Short = 80
    Const SM_SAMEDISPLAYFORMAT As Short = 81


    ReadOnly Property VirtualScreenWidth() As Integer
        Get
            VirtualScreenWidth = GetSystemMetrics(SM_CXVIRTUALSCREEN)
        End Get
    End Property
    ReadOnly Property VirtualScreenHeight() As Integer
        Get
            VirtualScreenHeight = GetSystemMetrics(SM_CYVIRTUALSCREEN)
        End Get
    End Property

    ''' <summary>
    ''' Passes focus on to frmMain each time this form receives it.
    ''' </summary>
    Private Sub back_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.GotFocus
        frmMain.Focus()
    End Sub

    Private Sub back_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ShowCursor(False)
        Dim tintb, tintg, tintr, height, width As String
        Dim imgenabled, pic, loc As String
        Dim setting, op As String

        ' OP2 "0" or "2" shows the form at 10% opacity; "1" or "3" makes it visible but keeps the
        ' designer's opacity of 0; any other value changes nothing.
        setting = Readini("OP", "OP2", My.Application.Info.DirectoryPath & "\config.bst")
        If setting = "3" Then
            Me.Visible = True
        End If
        If setting = "0" Then
            Me.Visible = True
            Me.Opacity = 10 / 100
        End If
        If setting = "2" Then
            Me.Visible = True
            Me.Opacity = 10 / 100
        End If
        If setting = "1" Then
            Me.Visible = True
        End If


        ' A tint red of "NONE" hides the backdrop; otherwise each tint value goes through CInt and
        ' RGB, so it is expected to be an integer from 0 to 255.
        tintr = Readini("tint", "tintr", My.Application.Info.DirectoryPath & "\config.bst")
        tintg = Readini("tint", "tintg", My.Application.Info.DirectoryPath & "\config.bst")
        tintb = Readini("tint", "tintb", My.Application.Info.DirectoryPath & "\config.bst")

        op = Readini("OP", "OP", My.Application.Info.DirectoryPath & "\config.bst")
        If tintr = "NONE" Then
            Me.Visible = False
        Else
            pic = Readini("image", "imgpath", My.Application.Info.DirectoryPath & "\config.bst")
            imgenabled = Readini("image", "enabled", My.Application.Info.DirectoryPath & "\config.bst")

            setting = Readini("background", "enabled", My.Application.Info.DirectoryPath & "\config.bst")
            ' With Option Strict Off the entry is converted to a number for this test; a
            ' non-numeric entry throws.
            If imgenabled = 1 Then
                tintr = Readini("image", "tintr", My.Application.Info.DirectoryPath & "\config.bst")
                tintg = Readini("image", "tintg", My.Application.Info.DirectoryPath & "\config.bst")
                tintb = Readini("image", "tintb", My.Application.Info.DirectoryPath & "\config.bst")
                Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(CInt(tintr), CInt(tintg), CInt(tintb)))
                newimage.Visible = True
                ' A missing or unopenable picture hides the box, but the placement below still
                ' runs.
                If FileExists(pic) = True Then
                Else
                    newimage.Visible = False
                    GoTo finale
                End If
                newimage.Image = System.Drawing.Bitmap.FromFile(pic)
                newimage.Size = newimage.Image.Size
finale:
                ' The screen's size in twips at the actual DPI, e.g. 1920 px is 28800 twips at 96
                ' DPI; TwipsToPixelsX below converts back at the same DPI.
                width = VB6.PixelsToTwipsX(VirtualScreenWidth)

                height = VB6.PixelsToTwipsY(VirtualScreenHeight)

                loc = Readini("skin", "loc", My.Application.Info.DirectoryPath & "\config.bst")

                Dim iWidth, iHeight As Integer

                ' loc 1 to 9 is a 3x3 grid read row by row (1 top-left, 5 centre, 9 bottom-right);
                ' other values keep the designer position. Offsets use the box's current size, the
                ' picture's, e.g. loc 9 with a 200 px picture on 1920 px at 96 DPI gives
                ' x = 28800 - 3000 twips = 1720 px.
                If loc = 1 Then
                    newimage.SetBounds(0, 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 2 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width) / 2
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) / 2) - iWidth), 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 3 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width)
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) - iWidth)), 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 4 Then
                    iHeight = VB6.PixelsToTwipsY(newimage.Height) / 2
                    newimage.SetBounds(0, VB6.TwipsToPixelsY((CDbl(height) / 2) - iHeight), 0, 0, BoundsSpecified.Y Or BoundsSpecified.X)
                End If
                If loc = 5 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width) / 2
                    iHeight = VB6.PixelsToTwipsY(newimage.Height) / 2
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) / 2) - iWidth), VB6.TwipsToPixelsY((CDbl(height) / 2) - iHeight), 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 6 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width)
                    iHeight = VB6.PixelsToTwipsY(newimage.Height) / 2
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) - iWidth)), VB6.TwipsToPixelsY((CDbl(height) / 2) - iHeight), 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 7 Then
                    iHeight = VB6.PixelsToTwipsY(newimage.Height)
                    newimage.SetBounds(0, VB6.TwipsToPixelsY((CDbl(height) - iHeight)), 0, 0, BoundsSpecified.Y Or BoundsSpecified.X)
                End If
                If loc = 8 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width) / 2
                    iHeight = VB6.PixelsToTwipsY(newimage.Height)
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) / 2) - iWidth), VB6.TwipsToPixelsY((CDbl(height) - iHeight)), 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                If loc = 9 Then
                    iWidth = VB6.PixelsToTwipsX(newimage.Width)
                    iHeight = VB6.PixelsToTwipsY(newimage.Height)
                    newimage.SetBounds(VB6.TwipsToPixelsX((CDbl(width) - iWidth)), VB6.TwipsToPixelsY((CDbl(height) - iHeight)), 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
                End If
                ' The box is resized to the primary screen only after placement, so the offsets
                ' above never use this size.
                newimage.Width = Screen.PrimaryScreen.Bounds.Width
                newimage.Height = Screen.PrimaryScreen.Bounds.Height
                Me.SetBounds(0, 0, VB6.TwipsToPixelsX(CDbl(width)), VB6.TwipsToPixelsY(CDbl(height)))
            Else
                Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(CInt(tintr), CInt(tintg), CInt(tintb)))
                width = VB6.PixelsToTwipsX(VirtualScreenWidth)
                height = VB6.PixelsToTwipsY(VirtualScreenHeight)
                Me.SetBounds(0, 0, VB6.TwipsToPixelsX(CDbl(width)), VB6.TwipsToPixelsY(CDbl(height)))
            End If
        End If
    End Sub
''' <summary>
''' True only if the file opens for input; uses file number 1, and any error, including a number
''' already in use, gives False.
''' </summary>
Private Function FileExists(ByRef FullFileName As String) As Boolean
    On Error GoTo Errhandler
    FileOpen(1, FullFileName, OpenMode.Input)
    FileClose(1)
    FileExists = True
    Exit Function
Errhandler:
    FileExists = False
End Function
End Class
