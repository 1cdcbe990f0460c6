/*
 * Checks that a newly constructed UiImageCatalog has exactly 45 public fields, each holding a
 * Bitmap.
 */
using System.Drawing;
using System.Reflection;
using Xunit;

namespace File_Locker_Lib.Tests
{
	public class UiImageCatalogTests
	{
		[Fact]
		public void NewCatalogFillsEveryPublicFieldWithABitmap()
		{
			UiImageCatalog catalog = new UiImageCatalog();
			FieldInfo[] fields = typeof(UiImageCatalog).GetFields();
			// This count must change whenever a public field is added to or removed from the
			// catalog.
			Assert.Equal(45, fields.Length);
			Assert.All(fields, field => Assert.IsType<Bitmap>(field.GetValue(catalog)));
		}
	}
}
