using System;
using System.Drawing;
using System.Reflection;

namespace File_Locker_Lib.Example
{
	/// <summary>
	/// Creates a UiImageCatalog and prints each field's name with its image's width and height.
	/// </summary>
	internal static class Program
	{
		private static void Main()
		{
			UiImageCatalog catalog = new UiImageCatalog();
			foreach (FieldInfo field in typeof(UiImageCatalog).GetFields())
			{
				Bitmap image = (Bitmap)field.GetValue(catalog);
				Console.WriteLine("{0}: {1}x{2}", field.Name, image.Width, image.Height);
			}
		}
	}
}
