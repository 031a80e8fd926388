' Stand-in for the program's image resources, which are not part of this source: each member
' returns a blank 16x16 bitmap.
Friend Module Images
    Private Function Blank() As Bitmap
        Return New Bitmap(16, 16)
    End Function

    Friend ReadOnly Property FileImage As Bitmap = Blank()
    Friend ReadOnly Property OpenImage As Bitmap = Blank()
    Friend ReadOnly Property SaveImage As Bitmap = Blank()
    Friend ReadOnly Property ExitImage As Bitmap = Blank()
    Friend ReadOnly Property EditImage As Bitmap = Blank()
    Friend ReadOnly Property UndoImage As Bitmap = Blank()
    Friend ReadOnly Property CopyImage As Bitmap = Blank()
    Friend ReadOnly Property CutImage As Bitmap = Blank()
    Friend ReadOnly Property PasteImage As Bitmap = Blank()
    Friend ReadOnly Property SelectAllImage As Bitmap = Blank()
    Friend ReadOnly Property ToolsImage As Bitmap = Blank()
    Friend ReadOnly Property OptionImage As Bitmap = Blank()
    Friend ReadOnly Property ZoomImage As Bitmap = Blank()
End Module
