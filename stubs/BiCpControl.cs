// Stand-in for the native cover-page control (CLSID 309C7B7C-5141-472B-91A3-783FBE829DEB),
// which is outside code not to be had here (see README). It answers BICPLib._DBiCp by member
// name: only the members that the program calls are written, and any other call answers
// NotSupportedException. Its templates are in a plain-text format of its own (see
// Briretix1.cpg), and its template editor and filler, programs of their own, are plain windows.
namespace AxBICPLib
{
	using System;
	using System.Collections.Generic;
	using System.Drawing;
	using System.Drawing.Drawing2D;
	using System.Drawing.Imaging;
	using System.IO;
	using System.Reflection;
	using System.Runtime.InteropServices;
	using System.Runtime.Remoting.Messaging;
	using System.Runtime.Remoting.Proxies;
	using System.Windows.Forms;
	using BitMiracle.LibTiff.Classic;

	[Guid("309C7B7C-5141-472B-91A3-783FBE829DEB")]
	public class BiCpControl : RealProxy
	{
		private class CpgObject
		{
			public int ObjType;
			public int CpType;
			public int Left;
			public int Top;
			public string Text;
		}

		private class CpgPage
		{
			public List<CpgObject> Objects = new List<CpgObject>();
			public int Position;
		}

		private readonly Dictionary<long, CpgPage> pages = new Dictionary<long, CpgPage>();
		private long lastHandle;
		private CpgObject current;
		private bool color;

		public BiCpControl() : base(typeof(BICPLib._DBiCp))
		{
		}

		public override IMessage Invoke(IMessage msg)
		{
			IMethodCallMessage call = (IMethodCallMessage)msg;
			MethodInfo member = GetType().GetMethod(call.MethodName, BindingFlags.Instance | BindingFlags.Public | BindingFlags.DeclaredOnly);
			if (member == null)
			{
				return new ReturnMessage(new NotSupportedException(call.MethodName), call);
			}
			try
			{
				return new ReturnMessage(member.Invoke(this, call.Args), null, 0, call.LogicalCallContext, call);
			}
			catch (TargetInvocationException e)
			{
				return new ReturnMessage(e.InnerException, call);
			}
		}

		public void SetColorFlag(bool Color)
		{
			color = Color;
		}

		public void StartEditor(string FileName)
		{
			ShowProgram("Cover Page Template Editor", FileName);
		}

		public void StartFiller(string FileName)
		{
			ShowProgram("Cover Page Template Filler", FileName);
		}

		private static void ShowProgram(string title, string fileName)
		{
			Form window = new Form();
			window.Text = title;
			Label template = new Label();
			template.Dock = DockStyle.Fill;
			template.Text = fileName.Length == 0 ? "New template" : "Template: " + fileName;
			window.Controls.Add(template);
			window.Show();
		}

		/// <summary>
		/// One object a line: object type, cover-page type, left and top in hundredths of an inch,
		/// and the rest of the line as its text. Blank lines and lines starting with # are skipped.
		/// Returns 0 when the file cannot be read or a line cannot be parsed.
		/// </summary>
		public long LoadCpgFile(string File)
		{
			CpgPage page = new CpgPage();
			try
			{
				foreach (string line in System.IO.File.ReadAllLines(File))
				{
					if (line.Trim().Length == 0 || line.StartsWith("#"))
					{
						continue;
					}
					string[] fields = line.Split(new char[] { ' ' }, 5);
					CpgObject item = new CpgObject();
					item.ObjType = int.Parse(fields[0]);
					item.CpType = int.Parse(fields[1]);
					item.Left = int.Parse(fields[2]);
					item.Top = int.Parse(fields[3]);
					item.Text = fields.Length > 4 ? fields[4] : "";
					page.Objects.Add(item);
				}
			}
			catch (Exception e) when (e is IOException || e is UnauthorizedAccessException || e is FormatException || e is OverflowException || e is IndexOutOfRangeException)
			{
				return 0;
			}
			pages.Add(++lastHandle, page);
			return lastHandle;
		}

		public bool FindFirst(long Cpg)
		{
			pages[Cpg].Position = 0;
			return Select(pages[Cpg]);
		}

		public bool FindNext(long Cpg)
		{
			pages[Cpg].Position++;
			return Select(pages[Cpg]);
		}

		private bool Select(CpgPage page)
		{
			current = page.Position < page.Objects.Count ? page.Objects[page.Position] : null;
			return current != null;
		}

		public int GetPropObjType()
		{
			return current == null ? 0 : current.ObjType;
		}

		public int GetPropCpType()
		{
			return current == null ? 0 : current.CpType;
		}

		/// <summary>
		/// Sets the text of the object that the last FindFirst or FindNext made current on that
		/// template; returns 0 when there is none.
		/// </summary>
		public int SetPropText(long Cpg, string String)
		{
			CpgPage page = pages[Cpg];
			if (page.Position >= page.Objects.Count)
			{
				return 0;
			}
			page.Objects[page.Position].Text = String;
			return 1;
		}

		/// <summary>
		/// Draws each object's text at its place on a Letter page at the resolution that FaxDpi
		/// carries (horizontal in its high word, vertical in its low word) and writes it as a TIFF:
		/// RGB with the colour flag set, else one bit a pixel with fax compression. Returns false
		/// when the file cannot be made.
		/// </summary>
		public bool SaveCpgToTiff(long Cpg, string File, int FaxDpi, int FileType)
		{
			int dpiX = FaxDpi >> 16;
			int dpiY = FaxDpi & 0xFFFF;
			using (Bitmap page = new Bitmap(850 * dpiX / 100, 1100 * dpiY / 100, PixelFormat.Format24bppRgb))
			{
				// Text drawn as outlines, which keep their shape at unequal resolutions.
				using (Graphics graphics = Graphics.FromImage(page))
				using (GraphicsPath texts = new GraphicsPath())
				{
					foreach (CpgObject item in pages[Cpg].Objects)
					{
						texts.AddString(item.Text, FontFamily.GenericSansSerif, 0, 14, new Point(item.Left, item.Top), StringFormat.GenericDefault);
					}
					graphics.Clear(Color.White);
					graphics.ScaleTransform(dpiX / 100f, dpiY / 100f);
					graphics.FillPath(Brushes.Black, texts);
				}
				FileStream stream;
				try
				{
					stream = new FileStream(File, FileMode.Create);
				}
				catch (Exception e) when (e is IOException || e is UnauthorizedAccessException)
				{
					return false;
				}
				using (stream)
				using (Tiff tiff = Tiff.ClientOpen(File, "w", stream, new TiffStream()))
				{
					tiff.SetField(TiffTag.IMAGEWIDTH, page.Width);
					tiff.SetField(TiffTag.IMAGELENGTH, page.Height);
					tiff.SetField(TiffTag.XRESOLUTION, (double)dpiX);
					tiff.SetField(TiffTag.YRESOLUTION, (double)dpiY);
					tiff.SetField(TiffTag.RESOLUTIONUNIT, ResUnit.INCH);
					tiff.SetField(TiffTag.ROWSPERSTRIP, page.Height);
					tiff.SetField(TiffTag.PLANARCONFIG, PlanarConfig.CONTIG);
					tiff.SetField(TiffTag.BITSPERSAMPLE, color ? 8 : 1);
					tiff.SetField(TiffTag.SAMPLESPERPIXEL, color ? 3 : 1);
					tiff.SetField(TiffTag.PHOTOMETRIC, color ? Photometric.RGB : Photometric.MINISWHITE);
					tiff.SetField(TiffTag.COMPRESSION, color ? Compression.LZW : Compression.CCITTFAX3);
					BitmapData pixels = page.LockBits(new Rectangle(Point.Empty, page.Size), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb);
					byte[] bgr = new byte[page.Width * 3];
					for (int y = 0; y < page.Height; y++)
					{
						Marshal.Copy(pixels.Scan0 + y * pixels.Stride, bgr, 0, bgr.Length);
						byte[] row = new byte[color ? bgr.Length : (page.Width + 7) / 8];
						for (int x = 0; x < page.Width; x++)
						{
							if (color)
							{
								row[3 * x] = bgr[3 * x + 2];
								row[3 * x + 1] = bgr[3 * x + 1];
								row[3 * x + 2] = bgr[3 * x];
							}
							else if (bgr[3 * x] + bgr[3 * x + 1] + bgr[3 * x + 2] < 384)
							{
								row[x >> 3] |= (byte)(0x80 >> (x & 7));
							}
						}
						tiff.WriteScanline(row, y);
					}
					page.UnlockBits(pixels);
				}
			}
			return true;
		}

		public void CloseCpg(long Cpg)
		{
			pages.Remove(Cpg);
		}
	}
}
