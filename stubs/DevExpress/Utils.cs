// Stand-in for DevExpress.Utils, DevExpress.Utils.Svg and DevExpress.Data.Mask (not the vendor's code):
// the values that the designer sets, kept as plain values, and an SVG image that holds its bytes.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;

namespace DevExpress.Utils
{
	public enum DefaultBoolean { Default, False }
	public enum GroupStyle { Default, Light }
	public enum HorzAlignment { Default, Center, Far }

	public class ImageOptions
	{
		public Image Image { get; set; }
		public Svg.SvgImage SvgImage { get; set; }
	}

	public class AppearanceObject
	{
		public Font Font { get; set; }
		public AppearanceOptions Options { get; } = new AppearanceOptions();
		public TextOptions TextOptions { get; } = new TextOptions();
	}

	public class AppearanceOptions
	{
		public bool UseFont { get; set; }
		public bool UseTextOptions { get; set; }
	}

	public class TextOptions
	{
		public HorzAlignment HAlignment { get; set; }
	}
}

namespace DevExpress.Utils.Svg
{
	[TypeConverter(typeof(SvgImageConverter))]
	public class SvgImage
	{
		public SvgImage(byte[] data) { Data = data; }

		public byte[] Data { get; }
	}

	// Makes an SvgImage from a resource's byte array.
	public class SvgImageConverter : TypeConverter
	{
		public override bool CanConvertFrom(ITypeDescriptorContext context, Type sourceType)
			=> sourceType == typeof(byte[]) || base.CanConvertFrom(context, sourceType);

		public override object ConvertFrom(ITypeDescriptorContext context, CultureInfo culture, object value)
			=> value is byte[] data ? new SvgImage(data) : base.ConvertFrom(context, culture, value);
	}
}

namespace DevExpress.Data.Mask
{
	public class NumericMaskManager { }
	public class SimpleMaskManager { }
}
