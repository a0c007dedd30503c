namespace Ibm.Terminal.Tester.Ft.Value
{
	using System;
	using Rational.Test.Ft.Value;

	/// <summary>
	/// Represents the idea of "color" in a host connection. 
	/// 
	/// Color indexes that are specific to terminal type are stored here statically.
	/// Individual colors are stored in the color class. This is intended to allow for
	/// comparisons of types of colors and provide better output then simply storing a
	/// number.
	/// 
	/// </summary>

	public class TerminalColor : EnumerationType
	{
		/// <summary>
		/// Positions in these tables are the color indexes, so 3270 and 5250 name the same index
		/// differently: index 4 is PINK for 3270 but GREEN for 5250. Reordering entries changes
		/// what recorded indexes mean.
		/// </summary>
		private static string[] COLORS_3270 = { "DEFAULT_COLOR", "BRIGHT_DEFAULT_COLOR", "BLACK", "RED", "PINK", "GREEN", "TURQUOISE", 
			                                      "YELLOW", "WHITE", "BLUE", "MAGENTA", "CYAN", "SEA_GREEN", "BROWN", "ORANGE", "BRIGHT_BLACK", 
			                                      "BRIGHT_RED", "BRIGHT_PINK", "BRIGHT_GREEN", "BRIGHT_TURQUOISE", "BRIGHT_YELLOW", "BRIGHT_WHITE", 
			                                      "BRIGHT_BLUE", "BRIGHT_MAGENTA", "BRIGHT_CYAN", "BRIGHT_SEA_GREEN", "BRIGHT_BROWN", "BRIGHT_ORANGE" }; 
		private static string[] COLORS_5250 = { "DEFAULT_COLOR", "BRIGHT_DEFAULT_COLOR", "BLACK", "RED", "GREEN", "YELLOW", "PINK", 
			                                      "WHITE", "BLUE", "TURQUOISE", "BRIGHT_BLACK", "BRIGHT_RED", "BRIGHT_GREEN", "BRIGHT_YELLOW", 
			                                      "BRIGHT_PINK", "BRIGHT_WHITE", "BRIGHT_BLUE", "BRIGHT_TURQUOISE", "REVERSE_VIDEO" }; 
		private static readonly java.util.ResourceBundle myResources;

		public bool type5250;

		public const string COPYRIGHT = "5724-J07 (C) Copyright IBM Corp. 2004 All rights reserved.";

		/// <summary>
		/// 
		/// @param color Index of color.
		/// @param type5250 Is this terminal using COLORS_3270 or COLORS_5250?
		/// </summary>
		public TerminalColor(int color, bool type5250) : base(color, type5250?COLORS_5250:COLORS_3270, false)
		{
			this.type5250 = type5250;
		}

		/// <summary>
		/// The copy keeps the source's index and its terminal type, and uses the table of that
		/// type.
		/// </summary>
		public TerminalColor(TerminalColor copy) : base(copy.GetCurrentIndex(), copy.type5250?COLORS_5250:COLORS_3270, false)
		{
			type5250 = copy.type5250;
		}

		public override bool Equals(object obj)
		{
			if (obj == null)
			{
				return false;
			}
			if (obj is TerminalColor)
			{
				// Two colors are equal only when both index and terminal type match, since one
				// index names different colors on each type.
				return ((TerminalColor) obj).GetCurrentIndex() == GetCurrentIndex() && 
					((TerminalColor) obj).type5250 == type5250;

			}
			// Any other object is compared against the index boxed as a Java Integer, so a plain
			// Integer holding the same index matches.
			return obj.Equals(new java.lang.Integer(GetCurrentIndex()));
		}

		public override int GetColor()
		{
			return GetCurrentIndex();
		}

		public override string ToString()
		{
			// The index is used directly as an array position, so it must lie within the table of
			// this terminal type.
			return type5250?COLORS_5250[GetCurrentIndex()]:COLORS_3270[GetCurrentIndex()];
		}

		public override bool isType5250()
		{
			return type5250;
		}

		public override object MemberwiseClone()
		{
			return base.MemberwiseClone();
		}

	}
}
