// Stands in for the ECW renderer ActiveX control (AxNCSECWLib.AxNCSRenderer, the interop wrapper of
// NCSECWLib), which can't be had here. Only the members PictureBoxPlus calls. It lets the control be
// built and shown; with nothing open the image properties are empty, and opening, reading or drawing
// an ECW image throws NotSupportedException, since that needs the real renderer.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace NCSECWLib
{
    public enum NCSCellSizeUnits
    {
        NCSCSU_INVALID = 0, NCSCSU_METERS = 1, NCSCSU_DEGREES = 2, NCSCSU_FEET = 3
    }
}

namespace AxNCSECWLib
{
    public class AxNCSRenderer : Control, ISupportInitialize
    {
        private const string NeedsRenderer = "Viewing ECW images needs the ECW renderer ActiveX control, which is not installed.";

        /// <summary>The saved state of the ActiveX control; the stand-in has none to keep.</summary>
        public AxHost.State OcxState { get; set; }

        public int NumberOfBands { get; private set; }
        public int ImageWidth { get; private set; }
        public int ImageHeight { get; private set; }
        public double OriginX { get; private set; }
        public double OriginY { get; private set; }
        public double CellIncrementX { get; private set; }
        public double CellIncrementY { get; private set; }
        public string Projection { get; private set; }
        public string Datum { get; private set; }
        public NCSECWLib.NCSCellSizeUnits GetCellUnits { get; private set; }

        /// <summary>Hidden: the renderer draws only where DrawImage is told to, never as a child control.</summary>
        public AxNCSRenderer() { Visible = false; }

        public void BeginInit() { }
        public void EndInit() { }

        public void Open(string fileName, bool progressive) { throw new NotSupportedException(NeedsRenderer); }

        /// <summary>Nothing can be open, so there is nothing to close.</summary>
        public void Close(bool freeCache) { }

        public void SetView(int numberOfBands, int[] bandList, int width, int height,
            double worldTLX, double worldTLY, double worldBRX, double worldBRY)
        { throw new NotSupportedException(NeedsRenderer); }

        public void ReadImage(double worldTLX, double worldTLY, double worldBRX, double worldBRY, int width, int height)
        { throw new NotSupportedException(NeedsRenderer); }

        public void DrawImage(int hdc, int x, int y, int width, int height,
            double worldTLX, double worldTLY, double worldBRX, double worldBRY)
        { throw new NotSupportedException(NeedsRenderer); }
    }
}
