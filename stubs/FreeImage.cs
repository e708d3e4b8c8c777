// Stands in for FreeImageAPI, the FreeImage .NET wrapper (FreeImageNET.dll), which no registry here
// serves. Only the members ImgFreeimage, FunctionsFreeimage and PictureBoxPlus call. The work is done
// by the native FreeImage library (Debian's libfreeimage3) through its narrow-string entry points;
// the Bitmap conversions and SaveEx's choice of format and colour depth are managed code.
using System;
using System.Drawing;
using System.Drawing.Imaging;
using System.Runtime.InteropServices;

namespace FreeImageAPI
{
    /// <summary>Handle of a native FreeImage bitmap; the default value is the null handle.</summary>
    public struct FIBITMAP
    {
        private IntPtr data;

        public bool IsNull { get { return data == IntPtr.Zero; } }
    }

    /// <summary>A palette entry or colour as FreeImage stores it on little-endian machines (BGRA).</summary>
    [StructLayout(LayoutKind.Sequential)]
    public struct RGBQUAD
    {
        public byte rgbBlue;
        public byte rgbGreen;
        public byte rgbRed;
        public byte rgbReserved;

        public Color Color
        {
            get { return Color.FromArgb(rgbReserved, rgbRed, rgbGreen, rgbBlue); }
            set { rgbBlue = value.B; rgbGreen = value.G; rgbRed = value.R; rgbReserved = value.A; }
        }
    }

    // Values as in FreeImage.h.
    public enum FREE_IMAGE_FORMAT
    {
        FIF_UNKNOWN = -1, FIF_BMP = 0, FIF_ICO = 1, FIF_JPEG = 2, FIF_JNG = 3, FIF_KOALA = 4, FIF_LBM = 5,
        FIF_IFF = FIF_LBM, FIF_MNG = 6, FIF_PBM = 7, FIF_PBMRAW = 8, FIF_PCD = 9, FIF_PCX = 10, FIF_PGM = 11,
        FIF_PGMRAW = 12, FIF_PNG = 13, FIF_PPM = 14, FIF_PPMRAW = 15, FIF_RAS = 16, FIF_TARGA = 17,
        FIF_TIFF = 18, FIF_WBMP = 19, FIF_PSD = 20, FIF_CUT = 21, FIF_XBM = 22, FIF_XPM = 23, FIF_DDS = 24,
        FIF_GIF = 25, FIF_HDR = 26, FIF_FAXG3 = 27, FIF_SGI = 28, FIF_EXR = 29, FIF_J2K = 30, FIF_JP2 = 31,
        FIF_PFM = 32, FIF_PICT = 33, FIF_RAW = 34, FIF_WEBP = 35, FIF_JXR = 36
    }

    public enum FREE_IMAGE_FILTER
    {
        FILTER_BOX = 0, FILTER_BICUBIC = 1, FILTER_BILINEAR = 2, FILTER_BSPLINE = 3, FILTER_CATMULLROM = 4,
        FILTER_LANCZOS3 = 5
    }

    /// <summary>The load flags of FreeImage.h; each format reads them its own way.</summary>
    public enum FREE_IMAGE_LOAD_FLAGS { DEFAULT = 0 }

    /// <summary>The save flags of FreeImage.h; for JPEG a value from 1 to 100 is the quality.</summary>
    public enum FREE_IMAGE_SAVE_FLAGS { DEFAULT = 0 }

    /// <summary>Target depths of ConvertColorDepth, in bits per pixel.</summary>
    public enum FREE_IMAGE_COLOR_DEPTH
    {
        FICD_01_BPP = 1, FICD_04_BPP = 4, FICD_08_BPP = 8, FICD_16_BPP = 16, FICD_24_BPP = 24, FICD_32_BPP = 32
    }

    public static class FreeImage
    {
        private const string Lib = "libfreeimage.so.3";

        [DllImport(Lib, EntryPoint = "FreeImage_Load", CharSet = CharSet.Ansi)]
        public static extern FIBITMAP Load(FREE_IMAGE_FORMAT fif, string filename, FREE_IMAGE_LOAD_FLAGS flags);
        [DllImport(Lib, EntryPoint = "FreeImage_Save", CharSet = CharSet.Ansi)]
        private static extern bool Save(FREE_IMAGE_FORMAT fif, FIBITMAP dib, string filename, FREE_IMAGE_SAVE_FLAGS flags);
        [DllImport(Lib, EntryPoint = "FreeImage_GetFIFFromFilename", CharSet = CharSet.Ansi)]
        public static extern FREE_IMAGE_FORMAT GetFIFFromFilename(string filename);
        [DllImport(Lib, EntryPoint = "FreeImage_GetFIFExtensionList")]
        private static extern IntPtr GetFIFExtensionListPtr(FREE_IMAGE_FORMAT fif);
        [DllImport(Lib, EntryPoint = "FreeImage_FIFSupportsWriting")]
        private static extern bool FIFSupportsWriting(FREE_IMAGE_FORMAT fif);
        [DllImport(Lib, EntryPoint = "FreeImage_FIFSupportsExportBPP")]
        private static extern bool FIFSupportsExportBPP(FREE_IMAGE_FORMAT fif, int bpp);
        [DllImport(Lib, EntryPoint = "FreeImage_Allocate")]
        private static extern FIBITMAP Allocate(int width, int height, int bpp, uint red_mask, uint green_mask, uint blue_mask);
        [DllImport(Lib, EntryPoint = "FreeImage_Clone")]
        public static extern FIBITMAP Clone(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_Unload")]
        public static extern void Unload(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_Copy")]
        public static extern FIBITMAP Copy(FIBITMAP dib, int left, int top, int right, int bottom);
        [DllImport(Lib, EntryPoint = "FreeImage_Paste")]
        public static extern bool Paste(FIBITMAP dst, FIBITMAP src, int left, int top, int alpha);
        [DllImport(Lib, EntryPoint = "FreeImage_Rescale")]
        public static extern FIBITMAP Rescale(FIBITMAP dib, int dst_width, int dst_height, FREE_IMAGE_FILTER filter);
        [DllImport(Lib, EntryPoint = "FreeImage_Rotate")]
        private static extern FIBITMAP Rotate(FIBITMAP dib, double angle, ref RGBQUAD bkcolor);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertToGreyscale")]
        public static extern FIBITMAP ConvertToGreyscale(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_Threshold")]
        private static extern FIBITMAP Threshold(FIBITMAP dib, byte t);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertTo4Bits")]
        private static extern FIBITMAP ConvertTo4Bits(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertTo8Bits")]
        private static extern FIBITMAP ConvertTo8Bits(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertTo16Bits565")]
        private static extern FIBITMAP ConvertTo16Bits565(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertTo24Bits")]
        private static extern FIBITMAP ConvertTo24Bits(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_ConvertTo32Bits")]
        private static extern FIBITMAP ConvertTo32Bits(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_ColorQuantize")]
        private static extern FIBITMAP ColorQuantize(FIBITMAP dib, int quantize);
        [DllImport(Lib, EntryPoint = "FreeImage_GetWidth")]
        public static extern uint GetWidth(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetHeight")]
        public static extern uint GetHeight(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetBPP")]
        public static extern uint GetBPP(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetPitch")]
        private static extern uint GetPitch(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetBits")]
        public static extern IntPtr GetBits(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetInfo")]
        public static extern IntPtr GetInfo(FIBITMAP dib);
        [DllImport(Lib, EntryPoint = "FreeImage_GetPalette")]
        public static extern IntPtr GetPalette(FIBITMAP dib);

        /// <summary>A new bitmap with the palette of a paletted depth left for the caller to fill.</summary>
        public static FIBITMAP Allocate(int width, int height, int bpp)
        {
            return Allocate(width, height, bpp, 0, 0, 0);
        }

        /// <summary>The comma separated extensions of a format, e.g. "tif,tiff"; null for an unknown format.</summary>
        public static string GetFIFExtensionList(FREE_IMAGE_FORMAT fif)
        {
            return Marshal.PtrToStringAnsi(GetFIFExtensionListPtr(fif));
        }

        /// <summary>A rotated copy; the uncovered corners take the background colour.</summary>
        public static FIBITMAP Rotate(FIBITMAP dib, double angle, RGBQUAD backgroundColor)
        {
            return Rotate(dib, angle, ref backgroundColor);
        }

        /// <summary>A copy at the given depth. 8 bpp from a colour image is colour quantized (Wu),
        /// from a grey one a grey copy; 1 bpp is a threshold at 128.</summary>
        public static FIBITMAP ConvertColorDepth(FIBITMAP dib, FREE_IMAGE_COLOR_DEPTH bpp)
        {
            switch (bpp)
            {
                case FREE_IMAGE_COLOR_DEPTH.FICD_01_BPP: return Threshold(dib, 128);
                case FREE_IMAGE_COLOR_DEPTH.FICD_04_BPP: return ConvertTo4Bits(dib);
                case FREE_IMAGE_COLOR_DEPTH.FICD_08_BPP:
                    if (GetBPP(dib) < 16) return ConvertTo8Bits(dib);
                    FIBITMAP rgb = ConvertTo24Bits(dib);
                    FIBITMAP result = ColorQuantize(rgb, 0);
                    Unload(rgb);
                    return result;
                case FREE_IMAGE_COLOR_DEPTH.FICD_16_BPP: return ConvertTo16Bits565(dib);
                case FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP: return ConvertTo24Bits(dib);
                default: return ConvertTo32Bits(dib);
            }
        }

        /// <summary>Saves the bitmap; FIF_UNKNOWN takes the format from the file name. A depth the
        /// format can't write is first converted to the first it can of 24, 32, 8, 16, 4 and 1 bpp.
        /// libfreeimage reports 32 bpp for JPEG but writes it only as CMYK, so a failed save at the
        /// bitmap's own depth is retried the same way.</summary>
        public static bool SaveEx(FIBITMAP dib, string filename, FREE_IMAGE_FORMAT format,
            FREE_IMAGE_SAVE_FLAGS flags = FREE_IMAGE_SAVE_FLAGS.DEFAULT)
        {
            if (dib.IsNull) return false;
            if (format == FREE_IMAGE_FORMAT.FIF_UNKNOWN) format = GetFIFFromFilename(filename);
            if (format == FREE_IMAGE_FORMAT.FIF_UNKNOWN || !FIFSupportsWriting(format)) return false;
            int ownBpp = (int)GetBPP(dib);
            if (FIFSupportsExportBPP(format, ownBpp) && Save(format, dib, filename, flags)) return true;
            foreach (int bpp in new[] { 24, 32, 8, 16, 4, 1 })
            {
                if (bpp == ownBpp || !FIFSupportsExportBPP(format, bpp)) continue;
                FIBITMAP converted = ConvertColorDepth(dib, (FREE_IMAGE_COLOR_DEPTH)bpp);
                bool saved = !converted.IsNull && Save(format, converted, filename, flags);
                Unload(converted);
                return saved;
            }
            return false;
        }

        /// <summary>A 32 bpp FreeImage copy of any Bitmap (premultiplied alpha is undone by GDI+).</summary>
        public static FIBITMAP CreateFromBitmap(Bitmap bitmap)
        {
            FIBITMAP dib = Allocate(bitmap.Width, bitmap.Height, 32);
            BitmapData data = bitmap.LockBits(new Rectangle(0, 0, bitmap.Width, bitmap.Height),
                ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb);
            try { CopyRows(data.Scan0, data.Stride, GetBits(dib), (int)GetPitch(dib), bitmap.Width * 4, bitmap.Height); }
            finally { bitmap.UnlockBits(data); }
            return dib;
        }

        /// <summary>A 32 bpp ARGB Bitmap copy of the FreeImage bitmap, whatever its depth.</summary>
        public static Bitmap GetBitmap(FIBITMAP dib)
        {
            FIBITMAP dib32 = ConvertTo32Bits(dib);
            int width = (int)GetWidth(dib32), height = (int)GetHeight(dib32);
            Bitmap bitmap = new Bitmap(width, height, PixelFormat.Format32bppArgb);
            BitmapData data = bitmap.LockBits(new Rectangle(0, 0, width, height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb);
            try { CopyRows(GetBits(dib32), (int)GetPitch(dib32), data.Scan0, data.Stride, width * 4, height); }
            finally { bitmap.UnlockBits(data); Unload(dib32); }
            return bitmap;
        }

        // Both sides hold BGRA pixels; a Bitmap is stored top-down and a FreeImage bitmap bottom-up,
        // so row y of one is row height - 1 - y of the other.
        private static unsafe void CopyRows(IntPtr src, int srcStride, IntPtr dst, int dstStride, int rowBytes, int height)
        {
            for (int y = 0; y < height; y++)
                Buffer.MemoryCopy((byte*)src + (long)y * srcStride, (byte*)dst + (long)(height - 1 - y) * dstStride,
                    rowBytes, rowBytes);
        }
    }
}
