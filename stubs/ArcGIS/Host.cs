// Stand-in for ArcMap, the host program that loads HydroGET: an application whose document has a
// focus map with layers, a status bar that prints to the console, and the commands' interfaces.
// The map is not drawn; its graphics container keeps its elements.
using System;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using ESRI.ArcGIS.ArcMapUI;
using ESRI.ArcGIS.Carto;
using ESRI.ArcGIS.esriSystem;
using ESRI.ArcGIS.Framework;
using ESRI.ArcGIS.Geometry;

namespace ESRI.ArcGIS.SystemUI
{
    public interface ICommand
    {
        int Bitmap { get; }
        string Caption { get; }
        string Category { get; }
        bool Checked { get; }
        bool Enabled { get; }
        int HelpContextID { get; }
        string HelpFile { get; }
        string Message { get; }
        string Name { get; }
        string Tooltip { get; }
        void OnClick();
        void OnCreate(object hook);
    }
}

namespace ESRI.ArcGIS.Framework
{
    public interface IDocument { }

    public interface IApplication
    {
        IDocument Document { get; }
        IStatusBar StatusBar { get; }
    }

    public interface IMouseCursor
    {
        void SetCursor(object cursor);
    }

    /// <summary>The mouse cursor is not shown here.</summary>
    public class MouseCursor : IMouseCursor
    {
        public void SetCursor(object cursor) { }
    }

    /// <summary>Prints each message to the console.</summary>
    public class StatusBar : IStatusBar
    {
        readonly Dictionary<int, string> panes = new Dictionary<int, string>();

        public string this[int pane]
        {
            get { string text; return panes.TryGetValue(pane, out text) ? text : ""; }
            set { panes[pane] = value; Console.WriteLine(value); }
        }
    }
}

namespace ESRI.ArcGIS.ArcMapUI
{
    public interface IMxApplication { }

    public interface IMxDocument
    {
        IMap FocusMap { get; }
        IActiveView ActiveView { get; }
    }

    public class MxDocument : IMxDocument, IDocument
    {
        readonly Map map = new Map();
        public IMap FocusMap { get { return map; } }
        public IActiveView ActiveView { get { return map; } }
    }

    /// <summary>The ArcMap application that hands itself to a command's OnCreate.</summary>
    public class Application : IApplication, IMxApplication
    {
        readonly MxDocument document = new MxDocument();
        readonly StatusBar statusBar = new StatusBar();
        public IDocument Document { get { return document; } }
        public IStatusBar StatusBar { get { return statusBar; } }
    }
}

namespace ESRI.ArcGIS.esriSystem
{
    public class UID { }

    public interface IStatusBar
    {
        [IndexerName("Message")]
        string this[int pane] { get; set; }
    }

    public interface ISet
    {
        void Add(object item);
        void Reset();
        object Next();
    }

    public class Set : ISet
    {
        readonly List<object> items = new List<object>();
        int next;
        public void Add(object item) { items.Add(item); }
        public void Reset() { next = 0; }
        public object Next() { return next < items.Count ? items[next++] : null; }
    }

    public interface ITrackCancel
    {
        bool Continue();
    }
}

namespace ESRI.ArcGIS.Display
{
    using ESRI.ArcGIS.esriSystem;

    public enum esriRasterOpCode { esriROPCopyPen = 13, esriROPNotXOrPen = 10 }

    public interface IColor { }

    public interface IRgbColor : IColor
    {
        int Red { get; set; }
        int Green { get; set; }
        int Blue { get; set; }
    }

    public class RgbColor : IRgbColor
    {
        public int Red { get; set; }
        public int Green { get; set; }
        public int Blue { get; set; }
    }

    public interface ISymbol
    {
        esriRasterOpCode ROP2 { get; set; }
    }

    public interface IMarkerSymbol
    {
        IColor Color { get; set; }
        double Size { get; set; }
    }

    public interface ISimpleMarkerSymbol : IMarkerSymbol { }

    public class SimpleMarkerSymbol : ISimpleMarkerSymbol, ISymbol
    {
        /// <summary>
        /// New symbols start with no color and size 0 here, where ArcGIS gives a new
        /// SimpleMarkerSymbol a default color and size.
        /// </summary>
        public IColor Color { get; set; }
        public double Size { get; set; }
        public esriRasterOpCode ROP2 { get; set; }
    }

    /// <summary>Nothing cancels here, so Continue stays true.</summary>
    public class CancelTracker : ITrackCancel
    {
        public bool Continue() { return true; }
    }
}

namespace ESRI.ArcGIS.Carto
{
    using ESRI.ArcGIS.Display;
    using ESRI.ArcGIS.Geodatabase;

    public enum esriViewDrawPhase { esriViewBackground = 1, esriViewGeography = 2, esriViewGeoSelection = 4, esriViewGraphics = 8 }

    public interface ILayer
    {
        string Name { get; set; }
    }

    public interface IEnumLayer
    {
        void Reset();
        ILayer Next();
    }

    public interface IMap
    {
        IEnumLayer Layers(UID uid, bool recursive);
        ILayer Layer(int index);
        void AddLayer(ILayer layer);
    }

    public interface IActiveView
    {
        void Refresh();
        void PartialRefresh(esriViewDrawPhase phase, object data, object envelope);
    }

    public interface IElement
    {
        IGeometry Geometry { get; set; }
    }

    public interface IElementProperties
    {
        string Name { get; set; }
    }

    public interface IMarkerElement
    {
        IMarkerSymbol Symbol { get; set; }
    }

    public class MarkerElement : IElement, IElementProperties, IMarkerElement
    {
        public IGeometry Geometry { get; set; }
        public string Name { get; set; }
        public IMarkerSymbol Symbol { get; set; }
    }

    public interface IGraphicsContainer
    {
        void Reset();
        IElement Next();
        void AddElement(IElement element, int zorder);
        void DeleteElement(IElement element);
    }

    public interface IFeatureLayer : ILayer
    {
        IFeatureClass FeatureClass { get; set; }
    }

    public interface IFeatureSelection
    {
        ISelectionSet SelectionSet { get; }
    }

    /// <summary>A layer over a feature class, with the features that are selected in it.</summary>
    public class FeatureLayer : IFeatureLayer, IFeatureSelection
    {
        public string Name { get; set; }
        public IFeatureClass FeatureClass { get; set; }
        public ISelectionSet SelectionSet { get; private set; }

        public FeatureLayer() { SelectionSet = new SelectionSet(new List<IRow>()); }

        /// <summary>Selects the features that the filter's where clause gives, as a user would in ArcMap.</summary>
        public void SelectFeatures(IQueryFilter filter)
        {
            var rows = new List<IRow>();
            IFeatureCursor cursor = FeatureClass.Search(filter, false);
            for (IFeature feature = cursor.NextFeature(); feature != null; feature = cursor.NextFeature())
                rows.Add(feature);
            // Each call replaces the whole selection; the ArcGIS SelectFeatures also takes a
            // selection result method and a just-one flag, so it can add to or subtract from a
            // selection.
            SelectionSet = new SelectionSet(rows);
        }
    }

    public class GroupLayer : ILayer
    {
        public string Name { get; set; }
        public readonly List<ILayer> Layers = new List<ILayer>();
        public void Add(ILayer layer) { Layers.Add(layer); }
    }

    /// <summary>The focus map: its layers, and the graphics container of its active view.</summary>
    public class Map : IMap, IActiveView, IGraphicsContainer
    {
        readonly List<ILayer> layers = new List<ILayer>();
        readonly List<IElement> elements = new List<IElement>();
        int next;

        public void AddLayer(ILayer layer) { layers.Add(layer); }
        public ILayer Layer(int index) { return layers[index]; }

        /// <summary>
        /// The UID is ignored and every layer is returned, group layers included and, when
        /// recursive, their contents too, where ArcGIS returns only layers of the interface the UID
        /// names.
        /// </summary>
        public IEnumLayer Layers(UID uid, bool recursive)
        {
            var all = new List<ILayer>();
            Action<IEnumerable<ILayer>> walk = null;
            walk = list =>
            {
                foreach (ILayer layer in list)
                {
                    all.Add(layer);
                    var group = layer as GroupLayer;
                    if (group != null && recursive) walk(group.Layers);
                }
            };
            walk(layers);
            return new EnumLayer(all);
        }

        public IList<IElement> Elements { get { return elements; } }
        public void Refresh() { }
        public void PartialRefresh(esriViewDrawPhase phase, object data, object envelope) { }
        public void Reset() { next = 0; }
        public IElement Next() { return next < elements.Count ? elements[next++] : null; }
        public void AddElement(IElement element, int zorder) { elements.Add(element); }
        public void DeleteElement(IElement element) { elements.Remove(element); }

        class EnumLayer : IEnumLayer
        {
            readonly List<ILayer> layers;
            int next;
            public EnumLayer(List<ILayer> layers) { this.layers = layers; }
            public void Reset() { next = 0; }
            public ILayer Next() { return next < layers.Count ? layers[next++] : null; }
        }
    }
}
