/*
 * Lets the value-manager framework save, restore, copy and compare TerminalColor objects.
 * PersistOut writes the color index and 5250 flag by name, the two PersistIn overloads read them
 * back by position or by name, and Compare scores a match as 100 or 0.
 */
namespace Ibm.Terminal.Tester.Ft.Value
{
	using System;
	using Rational.Test.Ft.Value.Managers;

	public class TerminalColorValue : IManageValueClass
	{
		public const String COLOR = "COLOR";
		public const String TYPE_5250 = "TYPE5250";
		private const String CLASSNAME = "Ibm.Terminal.Tester.Ft.Value.TerminalColor";
		private const String CANONICALNAME = ".TerminalColor";
		public const String COPYRIGHT = "5724-J07 (C) Copyright IBM Corp. 2004 All rights reserved.";

		public virtual void PersistOut(Object theObject, IPersistOut persistOut, IAuxiliaryDataManager arg2)
		{
			TerminalColor c = (TerminalColor)theObject;
			persistOut.Write(COLOR,c.GetColor());
			persistOut.Write(TYPE_5250,c.isType5250());
		}

		public virtual Object PersistIn(IPersistIn persistIn, IAuxiliaryDataManager arg1)
		{
			// The positional reader expects the index at slot 0 and the flag at slot 1, matching
			// the order PersistOut writes them.
			int color = persistIn.ReadInt(0);
			bool type5250 = persistIn.ReadBoolean(1);
			return new TerminalColor(color, type5250);
		}

		public virtual Object PersistIn(IPersistInNamed persistIn, IAuxiliaryDataManager arg1)
		{
			int color = persistIn.ReadInt(COLOR);
			bool type5250 = persistIn.ReadBoolean(TYPE_5250);
			return new TerminalColor(color, type5250);
		}

		public virtual int Compare(Object arg0, Object arg1, ICompareValueClass arg2)
		{
			// Equals runs on whichever argument is a TerminalColor, so its own matching rule
			// applies even when the other side is another type.
			if (arg0 is TerminalColor) 
			{
				return (arg0.Equals(arg1)?100:0);
			}
			else if (arg1 is TerminalColor)
			{
				return (arg1.Equals(arg0)?100:0);
			}
			return (arg0.Equals(arg1)?100:0);
		}

		public virtual Object CreateValue(Object obj)
		{
			return new TerminalColor((TerminalColor)obj);
		}

		public virtual String GetCanonicalName()
		{
			return CANONICALNAME;
		}

		public virtual String GetClassName()
		{
			return CLASSNAME;
		}

	}
}
