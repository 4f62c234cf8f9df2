Public Class AutoSizeI
    '################### Sub AutoSizeImage(…) ###################
    '### Methode zum verkleiner oder vergrößern von Bildern,   ##
    '### um das bild möglichst genau in die max Masse zu passen.  ###
    '### Als Ergebnis kommt ein Image zurück.                   ##
    '############################################################

    Public Shared Function AutoSizeImage(ByVal oBitmap As Image, ByVal maxWidth As Integer, ByVal maxHeight As Integer, Optional ByVal bStretch As Boolean = False) As Image

        Dim iOriginalWidth As Integer  ' originalbilddbreite in Pixel
        Dim iOriginalHeight As Integer ' originalbildhöhe in pixel
        Dim fOriginalAspectRatio As Single  ' darstellungsverhältniss des originalbildes
        Dim fMaxAspectRatio As Single       ' gewünschtes darstellungsverhältniss 
        Dim iNewWidth As Integer       ' neue naach berechnung breite des bildes
        Dim iNewHeight As Integer      ' neuje nach berechnung höhe des bildes
        Dim oNewBitmap As Bitmap       ' neues bildobject 

        ' Slash is floating division here, so 800 by 600 gives 1.333, not 1.
        fMaxAspectRatio = maxWidth / maxHeight ' wunschverhältniss berechnung als 1* = 100Prozent

        iOriginalWidth = oBitmap.Width
        iOriginalHeight = oBitmap.Height
        fOriginalAspectRatio = iOriginalWidth / iOriginalHeight
        If ((iOriginalWidth > maxWidth) Or (iOriginalHeight > maxHeight) Or bStretch = True) Then ' es ist zu groß oder soll gestretcht werden
            ' A smaller original ratio means height is the tighter side. For 1920x1080 into
            ' 960x641, 1.778 exceeds 1.498, so width becomes 960 and height 540.
            If fOriginalAspectRatio <= fMaxAspectRatio Then
                ' Assigning the Double result to Integer rounds to a whole pixel.
                iNewWidth = iOriginalWidth / (iOriginalHeight / maxHeight)
                iNewHeight = maxHeight
            Else
                iNewHeight = iOriginalHeight / (iOriginalWidth / maxWidth)
                iNewWidth = maxWidth
            End If
            oNewBitmap = New Bitmap(iNewWidth, iNewHeight)
            Using myGraphic As Graphics = Graphics.FromImage(oNewBitmap)
                myGraphic.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                myGraphic.DrawImage(oBitmap, New Rectangle(0, 0, iNewWidth, iNewHeight))
            End Using
            Return oNewBitmap
        End If
        ' Here the caller gets back the same object it passed in, not a copy.
        Return oBitmap
    End Function

End Class
