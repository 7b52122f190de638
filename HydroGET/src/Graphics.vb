Imports System.Windows.Forms
Imports System.Drawing
Imports System

Imports sio = System.IO
Imports ESRI.ArcGIS.ArcMapUI
Imports ESRI.ArcGIS.Framework
Imports ESRI.ArcGIS.Geometry
Imports ESRI.ArcGIS.Geodatabase
Imports ESRI.ArcGIS.DataSourcesGDB
Imports ESRI.ArcGIS.Carto
Imports ESRI.ArcGIS.SystemUI
Imports ESRI.ArcGIS.Display
Imports ESRI.ArcGIS.esriSystem
Imports System.Runtime.InteropServices.Marshal

Module Graphics

    ''' <summary>
    ''' Each call deletes every earlier highlight before adding the new one, so at most one marker
    ''' from this routine stays on the view.
    ''' </summary>
    Public Sub HighlightShape(ByVal pAV As IActiveView, ByVal pShape As IGeometry)
        Dim pGeometry As IGeometry
        Dim pRGB As IRgbColor
        Dim ptElement As IElement
        Dim siSymbol As ISimpleMarkerSymbol
        Dim symbol As ISymbol

        ' Get the correct type of shape that we are going to draw
        Dim pGxC As IGraphicsContainer
        ' The active view must also implement IGraphicsContainer, or this cast fails.
        pGxC = pAV
        ' Get rid if the previous shape
        DeleteElementWithName("Marlow's Very Special Point Shape", pGxC)

        ' Set up the color of the point symbol
        pRGB = New RgbColor
        pRGB.Red = 50
        pRGB.Blue = 175
        pRGB.Green = 50

        ' instanciate a point symbol
        siSymbol = New SimpleMarkerSymbol
        symbol = siSymbol
        symbol.ROP2 = esriRasterOpCode.esriROPNotXOrPen ' Makes it draw fast.
        ' set the properties we want
        siSymbol.Color = pRGB

        siSymbol.Size = 20

        ' Create a marker element to show the location of the shape
        pGeometry = pShape
        ptElement = New MarkerElement
        ptElement.Geometry = pGeometry

        ' Get the element's properties and marker interfaces
        Dim pElemProps As IElementProperties
        pElemProps = ptElement
        Dim pMarkEleme As IMarkerElement
        pMarkEleme = ptElement
        pMarkEleme.Symbol = siSymbol

        ' This name must equal the name that callers pass to DeleteElementWithName, or the old
        ' marker is never removed and markers pile up.
        pElemProps.Name = "Marlow's Very Special Point Shape"

        ' Index 0 places the marker element in the container.
        pGxC.AddElement(ptElement, 0)
        pAV.PartialRefresh(esriViewDrawPhase.esriViewGraphics, ptElement, Nothing)
    End Sub

    ''' <summary>
    ''' Matches are collected first and deleted in a second pass, so the container is not changed
    ''' while its Next cursor walks it.
    ''' </summary>
    Public Sub DeleteElementWithName(ByVal Name As String, ByVal pGC As IGraphicsContainer)

        ' Try to remove all highlight elements on the active view
        Dim ptElement As IElementProperties
        Dim ISelectedElements As ISet
        Dim pAV As IActiveView
        pAV = pGC

        ' Reset pGC to the top of the list
        pGC.Reset()

        ' Collect the highlight elements that are on the active view
        ISelectedElements = New ESRI.ArcGIS.esriSystem.Set

        ' Get all of the elements within the set that are part of the AV
        ptElement = pGC.Next()
        Do While Not ptElement Is Nothing

            ' add all of the approriate elements to the selected elements list
            If ptElement.Name = Name Then
                ISelectedElements.Add(ptElement)
            End If

            ' try the next one
            ptElement = pGC.Next()
        Loop

        ' Reset the list to the top
        ISelectedElements.Reset()
        ' Go through all of the collected elements
        ptElement = ISelectedElements.Next()
        Do While Not ptElement Is Nothing

            ' Delete any element that has the requested name
            If ptElement.Name = Name Then

                ' Delete the element by passing it into the graphics container "Delete Element" method
                pGC.DeleteElement(ptElement)
                ' Redraws only the graphics phase over the deleted element's area, so the old
                ' marker disappears.
                pAV.PartialRefresh(esriViewDrawPhase.esriViewGraphics, ptElement, Nothing)
            End If

            ' try the next one
            ptElement = ISelectedElements.Next()
        Loop

    End Sub
End Module
