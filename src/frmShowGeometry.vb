' Draws an outline of the current elevation list into a picture box, with each level's width shown
' as a horizontal span centred on the largest width. On load, the form counts the entries in
' frmGeometry.lstElevations and scans vrgELEVATIONS for its extremes. It rejects data whose
' elevation span or maximum width is zero, works out the scale factors, draws the outline and then
' applies the language texts. Module fields carry the extremes, the scales and vrmFailure between
' these steps, so sublGetMaxValues and sublCalcSCaleFactor must run before any drawing. Every line
' goes through DrawInPicture, so lines pile up on one image until it is cleared.
Imports Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmShowGeometry
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Offset added to every mapped coordinate, and subtracted twice from the plot size in
	''' sublCalcSCaleFactor, so the drawing keeps a band of equal width on each side.
	''' </summary>
	Const cnmMargin As Short = 20
	
	Dim vrmTotalElev As Double 'total elevation difference within the geometry
	Dim vrmTotalWidth As Double 'total Width difference within the geometry
	''' <summary>
	''' Extremes are filled by sublGetMaxValues. The minima start at 100000 and the maxima at 0, so
	''' an empty list leaves them at those values.
	''' </summary>
	Dim vrmMinElev As Double
	Dim vrmMaxElev As Double
	Dim vrmMinWidth As Double
	Dim vrmMaxWidth As Double
	
	''' <summary>
	''' Picture units per geometry unit. They are set by sublCalcSCaleFactor and multiply every
	''' coordinate before cnmMargin is added.
	''' </summary>
	Dim vrmScaleElev As Double
	Dim vrmScaleWidth As Double
	
	''' <summary>
	''' Taken from the list box count and used as the bound into vrgELEVATIONS.ELEVATIONS, so that
	''' array must hold at least this many entries.
	''' </summary>
	Dim vrmNumOfElev As Short
	
	''' <summary>
	''' Colours are held as OLE integers: set in Load with ToOle and converted back with FromOle
	''' when drawing.
	''' </summary>
	Dim vrmColor As Integer
	Dim vrmOKColor As Integer
	Dim vrmBadColor As Integer
	
	''' <summary>
	''' Set by sublCalcSCaleFactor when the scale calculation raises an error. The drawing routines
	''' that test it return without drawing.
	''' </summary>
	Dim vrmFailure As Boolean
	
	''' <summary>
	''' Endpoints of the most recent line passed to DrawInPicture.
	''' </summary>
	Dim imgPlot_x0 As Double = 0
	Dim imgPlot_y0 As Double = 0
	Dim imgPlot_x1 As Double = 0
	Dim imgPlot_y1 As Double = 0
	
	Private Sub sublChangeUI()
		
		'Objektinstanz für UI Sprache erzeugen
		Dim currentUIObject As clsLanguageHandling = vrgLang
		Dim vrlUIIndex As Object
        Dim vrlControlName As String
		
		With currentUIObject
			
			
			'Update  UI
			.OpenUIAccess() 
			
			' Entries are 1-based. Setting UIIndex selects the entry that the following property
			' reads return.
			For vrlUIIndex = 1 To .NumOfUIEntries
				
				.UIIndex = vrlUIIndex
				
				Select Case UCase(.UIFormName)
					
					
					Case UCase(Me.Name)
						
						' A control name that does not exist on the form makes the lookup fail.
						' Errors are swallowed so the loop goes on, and the failed name is kept in
						' vrlControlName.
						On Error Resume Next 
						
						'Special case FORM - no control name to be defined
						If .UIText <> "" Then
                            Me.Controls(.UIControlName).Text = .UIText
						End If
						
						If Err.Number <> 0 Then
							
							vrlControlName = UCase(.UIControlName)
							
						End If
						
						If .TTText <> "" Then
							
							' The trimmed text is written back into the entry before it is used as
							' the tooltip.
							.TTText = Trim(.TTText)
							ToolTip1.SetToolTip((Me.Controls(.UIControlName)), .TTText)
							
						End If
						
						On Error GoTo 0
				End Select
			Next vrlUIIndex
			
			.CloseUIAccess()
			
		End With
		
		' The caption from message 57 is set after the loop, so it replaces any text that the loop
		' gave to the form itself.
		Me.Text = modLanguage.fncgGetMes(57)
	End Sub
	''' <summary>
	''' Draws from the last entry, the base, upward. Each level's x is (vrmMaxWidth - width) / 2,
	''' which centres it, and y is vrmMaxElev - elevation, which puts higher levels nearer the top.
	''' Example: maxWidth 10 and maxElev 5 with a base of width 4 at elevation 1 give x 3 to 7 and y
	''' 4. With both scales at 50 and a margin of 20, the base runs from (170,220) to (370,220).
	''' </summary>
	Private Sub sublDrawCurGeometry()
		
		Dim vrlElevIndex As Short
		Dim vrlX0, vrlX1, vrlY0, vrlY1 As Double
		
		If vrmFailure = True Then Exit Sub
		
		
		' Clearing the image makes the next DrawInPicture call start a fresh bitmap instead of
		' drawing over the previous outline.
		imgPlot.Image = Nothing
		
		'begin with drawing the lowest elevation
		vrlX0 = (vrmMaxWidth - vrgELEVATIONS.ELEVATIONS(vrmNumOfElev - 1).WidthOnElevation) / 2
		vrlX1 = vrlX0 + vrgELEVATIONS.ELEVATIONS(vrmNumOfElev - 1).WidthOnElevation
		vrlY0 = vrmMaxElev - vrgELEVATIONS.ELEVATIONS(vrmNumOfElev - 1).Elevation
		vrlY1 = vrlY0
		
		DrawInPicture(System.Drawing.Color.Lime, vrlX0 * vrmScaleWidth + cnmMargin, vrlY0 * vrmScaleElev + cnmMargin, vrlX1 * vrmScaleWidth + cnmMargin, vrlY1 * vrmScaleElev + cnmMargin)
		
		' For each pair of neighbouring entries, the left and right side lines run from the level
		' below (index + 1) to the level above (index).
		For vrlElevIndex = vrmNumOfElev - 2 To 0 Step -1
			
			'define color of line
			If vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).Elevation > vrgELEVATIONS.ELEVATIONS(vrlElevIndex).Elevation Or vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).WidthOnElevation > vrgELEVATIONS.ELEVATIONS(vrlElevIndex).WidthOnElevation Then
				vrmColor = vrmBadColor
			Else
				vrmColor = vrmOKColor
			End If
			
			'draw lines
			vrlX0 = (vrmMaxWidth - vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).WidthOnElevation) / 2
			vrlX1 = (vrmMaxWidth - vrgELEVATIONS.ELEVATIONS(vrlElevIndex).WidthOnElevation) / 2
			vrlY0 = vrmMaxElev - vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).Elevation
			vrlY1 = vrmMaxElev - vrgELEVATIONS.ELEVATIONS(vrlElevIndex).Elevation
			
			DrawInPicture(System.Drawing.ColorTranslator.FromOle(vrmColor), vrlX0 * vrmScaleWidth + cnmMargin, vrlY0 * vrmScaleElev + cnmMargin, vrlX1 * vrmScaleWidth + cnmMargin, vrlY1 * vrmScaleElev + cnmMargin)
			
			' Adding the width to the centred left edge gives the right edge of each level.
			vrlX0 = (vrmMaxWidth - vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).WidthOnElevation) / 2 + vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).WidthOnElevation
			vrlX1 = (vrmMaxWidth - vrgELEVATIONS.ELEVATIONS(vrlElevIndex).WidthOnElevation) / 2 + vrgELEVATIONS.ELEVATIONS(vrlElevIndex).WidthOnElevation
			vrlY0 = vrmMaxElev - vrgELEVATIONS.ELEVATIONS(vrlElevIndex + 1).Elevation
			vrlY1 = vrmMaxElev - vrgELEVATIONS.ELEVATIONS(vrlElevIndex).Elevation
			
			DrawInPicture(System.Drawing.ColorTranslator.FromOle(vrmColor), vrlX0 * vrmScaleWidth + cnmMargin, vrlY0 * vrmScaleElev + cnmMargin, vrlX1 * vrmScaleWidth + cnmMargin, vrlY1 * vrmScaleElev + cnmMargin)
			
		Next vrlElevIndex
		
	End Sub
    ''' <summary>
    ''' For each path of the current section, draws a red horizontal marker of length PathDISTANCE,
    ''' centred like the geometry, at height PathLEVEL. It then builds a label from messages 58 to
    ''' 60 with the 1-based path number, the level and the distance. Nothing is drawn when PathCOUNT
    ''' is zero.
    ''' </summary>
    Private Sub sublDrawCurrentPaths()
		
		Dim vrlX0, vrlX1, vrlY0, vrlY1 As Double
		Dim vrlPathIndex As Short
		Dim vrlMessage As String
		
		If vrmFailure = True Then Exit Sub
		
		If vrgSections(vrgCurSection).PathCOUNT > 0 Then
			For vrlPathIndex = 0 To vrgSections(vrgCurSection).PathCOUNT - 1
				'Draw introducing marker line
				vrlX0 = (vrmMaxWidth - vrgSections(vrgCurSection).PATHS(vrlPathIndex).PathDISTANCE) / 2
				vrlX1 = vrlX0 + vrgSections(vrgCurSection).PATHS(vrlPathIndex).PathDISTANCE
				vrlY0 = vrmMaxElev - vrgSections(vrgCurSection).PATHS(vrlPathIndex).PathLEVEL
				vrlY1 = vrlY0
				
				DrawInPicture(System.Drawing.Color.Red, vrlX0 * vrmScaleWidth + cnmMargin, vrlY0 * vrmScaleElev + cnmMargin, vrlX1 * vrmScaleWidth + cnmMargin, vrlY1 * vrmScaleElev + cnmMargin)
				
                'write text on line  as to which path
                vrlMessage = fncgGetMes(58) & " " & Trim(Str(vrlPathIndex + 1)) & " - " & fncgGetMes(59) & " " & fngAddLeftZeroOnDec(Trim(Str(vrgSections(vrgCurSection).PATHS(vrlPathIndex).PathLEVEL)), False) & " " & fncgGetMes(60) & " " & fngAddLeftZeroOnDec(Trim(Str(vrgSections(vrgCurSection).PATHS(vrlPathIndex).PathDISTANCE)), False)
				
				' The label is placed from half the picture width in twips, and its y is raised by
				' one text height above the marker line.
				vrlX0 = (PixelsToTwipsX(imgPlot.Width) / 2) - ((CreateGraphics.MeasureString(vrlMessage, Me.Font).Height / 2))
				vrlY0 = vrlY0 - Me.CreateGraphics.MeasureString(vrlMessage, Me.Font).Height
				
				
				imgPlot.ForeColor = Color.Red
			Next vrlPathIndex
		End If
	End Sub
	''' <summary>
	''' Draws a blue dimension line from 0 to vrmMaxWidth in scaled units. It leaves a gap of half
	''' the text width plus 200 on either side of the span's half-length, and puts an arrowhead at
	''' each end.
	''' </summary>
	Private Sub sublDrawTopScale()
		
		Dim vrlX0, vrlX1, vrlY0, vrlY1 As Double
		Dim vrlWidth As Double
		Dim vrlText As String
		Dim vrlTextLength As Short
		Dim vrlIndex As Short
		Dim vrlMargin As Double
		
		'We aim here at a scale starting at vrmminwidth=0
		vrlX0 = 0
		vrlX1 = vrmMaxWidth
		
		vrlText = Trim(Str(vrmMaxWidth))
		vrlText = DeltaWave2Param.fngAddLeftZeroOnDec(vrlText, False) 'German point in German
		
		' The text width is measured in pixels and stored in a Short, so any fraction is dropped.
		vrlTextLength = Me.CreateGraphics.MeasureString(vrlText, Me.Font).Width
		
		vrlX0 = vrlX0 * vrmScaleWidth + cnmMargin
		vrlX1 = vrlX1 * vrmScaleWidth + cnmMargin
		vrlY0 = PixelsToTwipsY(imgTopScale.Height) / 2
		vrlY1 = vrlY0
		
		DrawInPicture(System.Drawing.Color.Blue, vrlX0, vrlY0, (vrlX1 - vrlX0) / 2 - vrlTextLength / 2 - 200, vrlY1)
		
		DrawInPicture(System.Drawing.Color.Blue, (vrlX1 - vrlX0) / 2 + vrlTextLength / 2 + 200, vrlY0, vrlX1, vrlY1)
		'vertical lines for arrows
		DrawInPicture(System.Drawing.Color.Blue, (vrlX1 - vrlX0) / 2 + vrlTextLength / 2 + 200, vrlY0 - 80, vrlX1, vrlY0 + 90)
		
		DrawInPicture(System.Drawing.Color.Blue, vrlX0 + 150, vrlY0 - 60, vrlX0 + 150, vrlY0 + 60)
		
		' Each arrowhead is a fan of lines from the tip to points 150 units inward. The loop takes
		' the values 0, 5, …, 60, 13 passes, drawing one line above and one below the axis each
		' time.
		For vrlIndex = 0 To 60 Step 5
			DrawInPicture(System.Drawing.Color.Blue, vrlX0, vrlY0, vrlX0 + 150, vrlY0 - vrlIndex)
			DrawInPicture(System.Drawing.Color.Blue, vrlX0, vrlY0, vrlX0 + 150, vrlY0 + vrlIndex)
		Next vrlIndex
		
		DrawInPicture(System.Drawing.Color.Blue, vrlX1, vrlY0 - 80, vrlX1, vrlY0 + 90)
		
		DrawInPicture(System.Drawing.Color.Blue, vrlX1 - 150, vrlY0 - 60, vrlX1 - 150, vrlY0 + 60)
		
		For vrlIndex = 0 To 60 Step 5
			DrawInPicture(System.Drawing.Color.Blue, vrlX1, vrlY0, vrlX1 - 150, vrlY0 - vrlIndex)
			DrawInPicture(System.Drawing.Color.Blue, vrlX1, vrlY0, vrlX1 - 150, vrlY0 + vrlIndex)
		Next vrlIndex
		
	End Sub
	''' <summary>
	''' Vertical black counterpart of the top scale. It sits at half the width of imgRightScale and
	''' runs from the margin to vrmMaxElev in scaled units, both shifted down by the height of the
	''' top scale.
	''' </summary>
	Private Sub sublDrawRightScale()
		
		Dim vrlX0, vrlX1, vrlY0, vrlY1, vrlHeight As Double
		Dim vrlText As String
		Dim vrlTextLength As Short
		Dim vrlIndex As Short
		Dim vrlMargin As Double
		
		If vrmFailure = True Then Exit Sub
		
		
		vrlX0 = 0
		vrlX1 = vrmMaxElev
		
		vrlText = Trim(Str(vrmMaxElev))
		vrlText = DeltaWave2Param.fngAddLeftZeroOnDec(vrlText, False) 'German point in German
		
		' The text height gives the size of the gap here, because this line runs vertically.
		vrlTextLength = Me.CreateGraphics.MeasureString(vrlText, Me.Font).Height
		
		vrlY0 = vrlX0 * vrmScaleElev + cnmMargin + PixelsToTwipsY(imgTopScale.Height)
		vrlY1 = vrlX1 * vrmScaleElev + cnmMargin + PixelsToTwipsY(imgTopScale.Height)
		vrlX0 = PixelsToTwipsX(imgRightScale.Width) / 2
		vrlX1 = vrlX0
		
		vrlHeight = (vrlY1 - vrlY0) / 2 - vrlTextLength / 2 - 200 + PixelsToTwipsY(imgTopScale.Height)
		
		DrawInPicture(System.Drawing.Color.Black, vrlX0, vrlY0, vrlX1, vrlHeight)
		
		vrlHeight = (vrlY1 - vrlY0) / 2 + vrlTextLength / 2 + 200 + PixelsToTwipsY(imgTopScale.Height)
		
		DrawInPicture(System.Drawing.Color.Black, vrlX0, vrlHeight, vrlX1, vrlY1)
		
		'vertical lines for arrows
		DrawInPicture(System.Drawing.Color.Black, vrlX0 - 80, vrlY0, vrlX0 + 90, vrlY0)
		
		DrawInPicture(System.Drawing.Color.Black, vrlX0 - 60, vrlY0 + 150, vrlX0 + 60, vrlY0 + 150)
		
		For vrlIndex = 0 To 60 Step 5
			DrawInPicture(System.Drawing.Color.Black, vrlX0 - vrlIndex, vrlY0 + 150, vrlX0, vrlY0)
			DrawInPicture(System.Drawing.Color.Black, vrlX0 + vrlIndex, vrlY0 + 150, vrlX0, vrlY0)
		Next vrlIndex
		
		DrawInPicture(System.Drawing.Color.Black, vrlX0 - 80, vrlY1, vrlX0 + 90, vrlY1)
		
		DrawInPicture(System.Drawing.Color.Black, vrlX0 - 60, vrlY1 - 150, vrlX0 + 60, vrlY1 - 150)
		
		For vrlIndex = 0 To 60 Step 5
			DrawInPicture(System.Drawing.Color.Black, vrlX0 - vrlIndex, vrlY1 - 150, vrlX0, vrlY1)
			DrawInPicture(System.Drawing.Color.Black, vrlX0 + vrlIndex, vrlY1 - 150, vrlX0, vrlY1)
		Next vrlIndex
		
	End Sub
	''' <summary>
	''' Height: (plot height - 40) / elevation span. Width: (plot width - 40) / maximum width.
	''' Example: a plot 440 high with a span of 8 gives 50 per unit. Any run-time error in the two
	''' divisions sets vrmFailure, and success clears it.
	''' </summary>
	Private Sub sublCalcSCaleFactor()
		
		'Main: Calculate scale factor for height and width scale
		'Version 1.0
		'Date: 17-Apr-2000
		
		'Change History
		'Version 1.0:
		'initial version
		
		On Error GoTo L0
		
		vrmScaleElev = (imgPlot.Height - cnmMargin * 2) / vrmTotalElev
		
		vrmScaleWidth = (imgPlot.Width - cnmMargin * 2) / vrmMaxWidth
		
		On Error GoTo 0
		
		
		vrmFailure = False
		Exit Sub
		
L0: 
		vrmFailure = True
		On Error GoTo 0
		
	End Sub
	''' <summary>
	''' Makes a single pass over vrmNumOfElev entries. Example: elevations 2, 5 and 7 with widths 4,
	''' 9 and 6 give maxElev 7, minElev 2, a span of 5 and maxWidth 9. With no entries, maxWidth
	''' stays 0, which Load rejects.
	''' </summary>
	Private Sub sublGetMaxValues()
		
		'Main: Find max elevations and max widths from arrays to be represented
		'Version 1.0
		'Date: 15-Sep-1999
		
		'Change History
		'Version 1.0:
		'initial version
		
		Dim vrlElevIndex As Short
		
		'initialize the variables
		vrmMinElev = 100000
		vrmMaxElev = 0
		vrmMinWidth = 100000
		vrmMaxWidth = 0
		
		For vrlElevIndex = 0 To vrmNumOfElev - 1
			
			With vrgELEVATIONS.ELEVATIONS(vrlElevIndex)
				If .Elevation > vrmMaxElev Then vrmMaxElev = .Elevation
				If .Elevation < vrmMinElev Then vrmMinElev = .Elevation
				
				If .WidthOnElevation > vrmMaxWidth Then vrmMaxWidth = .WidthOnElevation
				If .WidthOnElevation < vrmMinWidth Then vrmMinWidth = .WidthOnElevation
			End With
		Next vrlElevIndex
		
		'total difference in elevation
		vrmTotalElev = vrmMaxElev - vrmMinElev
		
		'total difference in width
		vrmTotalWidth = vrmMaxWidth - vrmMinWidth
		
	End Sub
	
	
	''' <summary>
	''' The order matters: the extremes, then the check, then the colours, the scale, the drawing
	''' and the language texts. The entry count comes from frmGeometry's list, so the global array
	''' must match that list.
	''' </summary>
	Private Sub frmShowGeometry_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		'Main: Initiate form
		'Version 1.0
		'Date: 17-Apr-2000
		
		'Change History
		'Version 1.0:
		'initial version
		Dim vrlMSG As String
		
		vrmNumOfElev = frmGeometry.lstElevations.Items.Count
		sublGetMaxValues()
		
		If vrgCurLang = "GERMAN" Then
			vrlMSG = "Zahlen nicht korrekt - Form kann nicht gezeichnet werden!"
		Else
			vrlMSG = "Numbers are not correct - shape can not be drawn!"
		End If
		
        ' A single level or equal elevations give a span of 0, and all-zero widths give a maximum
        ' of 0. Either one exits before the language texts are applied.
        If vrmTotalElev = 0 Or vrmMaxWidth = 0 Then
            MsgBox(vrlMSG, MsgBoxStyle.Information)
            Exit Sub
        End If
		
		vrmOKColor = System.Drawing.ColorTranslator.ToOle(Color.Lime)
		vrmBadColor = System.Drawing.ColorTranslator.ToOle(Color.Red)
		
		sublCalcSCaleFactor()
		
		sublDrawCurGeometry()
		
		'Change UI to selected language
		sublChangeUI()
		

	End Sub
	''' <summary>
	''' Keeps the form at least 4000 twips in each direction. If either side is smaller, both sides
	''' are set to 4000; that size change raises Resize again, and the later pass does the layout.
	''' The layout puts the top scale at 300/300, the plot below it and the right scale beside the
	''' plot, all converted between twips and pixels.
	''' </summary>
	Private Sub frmShowGeometry_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize


		'IN:    I/A
		'OUT:
		'GLOBALS: I/A

		'Main: Adjust picture box and draw the ruler marking in it
		'version 1.0
		'date: 10-Sep99

		'change history
		'V1.0: Initial version


		'check whether height is less than 4000 twips
		If PixelsToTwipsY(Me.Height) < 4000 Or PixelsToTwipsX(Me.Width) < 4000 Then
			Me.Height = TwipsToPixelsY(4000)
			Me.Width = TwipsToPixelsX(4000)
		Else
			_barInfo_Panel1.Width = TwipsToPixelsX(PixelsToTwipsX(Me.Width) - 500)

			imgTopScale.top = TwipsToPixelsY(300)
			imgTopScale.left = TwipsToPixelsX(300)
			imgPlot.top = TwipsToPixelsY(PixelsToTwipsY(imgTopScale.top) + PixelsToTwipsY(imgTopScale.Height))
			imgPlot.left = TwipsToPixelsX(300)
			' The plot height is the form height minus the status bar, 800 twips of frame and the
			' top scale.
			imgPlot.Height = TwipsToPixelsY(PixelsToTwipsY(Me.Height) - PixelsToTwipsY(barInfo.Height) - 800 - PixelsToTwipsY(imgTopScale.Height))

			imgTopScale.Width = TwipsToPixelsX(PixelsToTwipsX(Me.Width) - 750)
			imgPlot.Width = TwipsToPixelsX(PixelsToTwipsX(Me.Width) - PixelsToTwipsX(imgRightScale.Width) - 750)
			imgRightScale.left = TwipsToPixelsX(PixelsToTwipsX(imgPlot.left) + PixelsToTwipsX(imgPlot.Width))
			imgRightScale.top = TwipsToPixelsY(300)
			imgRightScale.Height = TwipsToPixelsY(PixelsToTwipsY(imgTopScale.Height) + PixelsToTwipsY(imgPlot.Height))


		End If

	End Sub
	
    Private Sub imgPlot_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles imgPlot.Resize
		
		'Main: Adjust picture in plot container
		'Version 1.0
		'Date: 17-Apr-2000
		
		'Change History
		'Version 1.0:
		'initial version

    End Sub

    ''' <summary>
    ''' Draws one line into imgPlot.Image. With no image it starts a bitmap the size of the picture
    ''' box; otherwise it copies the current image. The bitmap size is fixed when the image is
    ''' created, so later resizes do not change it until the image is cleared.
    ''' </summary>
    Public Sub DrawInPicture(ByVal color As Color, ByVal x0 As Single, ByVal y0 As Single, ByVal x1 As Single, ByVal y1 As Single)
        imgPlot_x0 = x0
        imgPlot_y0 = y0
        imgPlot_x1 = x1
        imgPlot_y1 = y1

        If imgPlot.Image Is Nothing Then
            Using emptyImage As New Bitmap(imgPlot.Width, imgPlot.Height)
                Using g = Drawing.Graphics.FromImage(emptyImage)
                    Using p As New Pen(color)
                        g.DrawLine(p, x0, y0, x1, y1)
                    End Using
                    ' A clone is assigned because emptyImage is disposed at the end of the Using
                    ' block.
                    imgPlot.Image = emptyImage.Clone
                End Using
            End Using
        Else
            Using emptyImage As Bitmap = New Bitmap(imgPlot.Image)
                Using g = Graphics.FromImage(emptyImage)
                    Using p As New Pen(color)
                        g.DrawLine(p, x0, y0, x1, y1)
                    End Using
                    ' The old image is disposed only after the picture box holds the new one, so
                    ' the box never shows a disposed image.
                    Dim previousImage As Image = imgPlot.Image
                    imgPlot.Image = emptyImage.Clone
                    previousImage.Dispose()
                End Using
            End Using
        End If

    End Sub

End Class
