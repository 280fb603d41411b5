namespace FlexKeyMatrixEditor
{
	public partial class FrmFormatAB : global::System.Windows.Forms.Form
	{
		internal virtual UCFABMatrix2Key UcfabMatrix2Key15
		{
			get
			{
				return _UcfabMatrix2Key15;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key15 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key16
		{
			get
			{
				return _UcfabMatrix2Key16;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key16 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key17
		{
			get
			{
				return _UcfabMatrix2Key17;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key17 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key18
		{
			get
			{
				return _UcfabMatrix2Key18;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key18 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key19
		{
			get
			{
				return _UcfabMatrix2Key19;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key19 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key20
		{
			get
			{
				return _UcfabMatrix2Key20;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key20 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key21
		{
			get
			{
				return _UcfabMatrix2Key21;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key21 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key22
		{
			get
			{
				return _UcfabMatrix2Key22;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key22 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key23
		{
			get
			{
				return _UcfabMatrix2Key23;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key23 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key24
		{
			get
			{
				return _UcfabMatrix2Key24;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key24 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key25
		{
			get
			{
				return _UcfabMatrix2Key25;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key25 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key26
		{
			get
			{
				return _UcfabMatrix2Key26;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key26 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key27
		{
			get
			{
				return _UcfabMatrix2Key27;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key27 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key28
		{
			get
			{
				return _UcfabMatrix2Key28;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key28 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key29
		{
			get
			{
				return _UcfabMatrix2Key29;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key29 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key30
		{
			get
			{
				return _UcfabMatrix2Key30;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key30 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key31
		{
			get
			{
				return _UcfabMatrix2Key31;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key31 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key32
		{
			get
			{
				return _UcfabMatrix2Key32;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key32 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key33
		{
			get
			{
				return _UcfabMatrix2Key33;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key33 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key34
		{
			get
			{
				return _UcfabMatrix2Key34;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key34 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key35
		{
			get
			{
				return _UcfabMatrix2Key35;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key35 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key36
		{
			get
			{
				return _UcfabMatrix2Key36;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key36 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key37
		{
			get
			{
				return _UcfabMatrix2Key37;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key37 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key38
		{
			get
			{
				return _UcfabMatrix2Key38;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key38 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key39
		{
			get
			{
				return _UcfabMatrix2Key39;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key39 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key40
		{
			get
			{
				return _UcfabMatrix2Key40;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key40 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key41
		{
			get
			{
				return _UcfabMatrix2Key41;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key41 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key42
		{
			get
			{
				return _UcfabMatrix2Key42;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key42 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key43
		{
			get
			{
				return _UcfabMatrix2Key43;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key43 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key44
		{
			get
			{
				return _UcfabMatrix2Key44;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key44 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key45
		{
			get
			{
				return _UcfabMatrix2Key45;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key45 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key46
		{
			get
			{
				return _UcfabMatrix2Key46;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key46 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key47
		{
			get
			{
				return _UcfabMatrix2Key47;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key47 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key48
		{
			get
			{
				return _UcfabMatrix2Key48;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key48 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key49
		{
			get
			{
				return _UcfabMatrix2Key49;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key49 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key50
		{
			get
			{
				return _UcfabMatrix2Key50;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key50 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key51
		{
			get
			{
				return _UcfabMatrix2Key51;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key51 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key52
		{
			get
			{
				return _UcfabMatrix2Key52;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key52 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key53
		{
			get
			{
				return _UcfabMatrix2Key53;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key53 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key54
		{
			get
			{
				return _UcfabMatrix2Key54;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key54 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key55
		{
			get
			{
				return _UcfabMatrix2Key55;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key55 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key56
		{
			get
			{
				return _UcfabMatrix2Key56;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key56 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key57
		{
			get
			{
				return _UcfabMatrix2Key57;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key57 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key58
		{
			get
			{
				return _UcfabMatrix2Key58;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key58 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key59
		{
			get
			{
				return _UcfabMatrix2Key59;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key59 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key60
		{
			get
			{
				return _UcfabMatrix2Key60;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key60 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key61
		{
			get
			{
				return _UcfabMatrix2Key61;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key61 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key62
		{
			get
			{
				return _UcfabMatrix2Key62;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key62 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key63
		{
			get
			{
				return _UcfabMatrix2Key63;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key63 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key64
		{
			get
			{
				return _UcfabMatrix2Key64;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key64 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key65
		{
			get
			{
				return _UcfabMatrix2Key65;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key65 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key66
		{
			get
			{
				return _UcfabMatrix2Key66;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key66 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key67
		{
			get
			{
				return _UcfabMatrix2Key67;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key67 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key68
		{
			get
			{
				return _UcfabMatrix2Key68;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key68 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key69
		{
			get
			{
				return _UcfabMatrix2Key69;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key69 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key70
		{
			get
			{
				return _UcfabMatrix2Key70;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key70 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key71
		{
			get
			{
				return _UcfabMatrix2Key71;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key71 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key72
		{
			get
			{
				return _UcfabMatrix2Key72;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key72 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key73
		{
			get
			{
				return _UcfabMatrix2Key73;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key73 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key74
		{
			get
			{
				return _UcfabMatrix2Key74;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key74 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key75
		{
			get
			{
				return _UcfabMatrix2Key75;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key75 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key76
		{
			get
			{
				return _UcfabMatrix2Key76;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key76 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key77
		{
			get
			{
				return _UcfabMatrix2Key77;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key77 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key78
		{
			get
			{
				return _UcfabMatrix2Key78;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key78 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key79
		{
			get
			{
				return _UcfabMatrix2Key79;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key79 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key80
		{
			get
			{
				return _UcfabMatrix2Key80;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key80 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key81
		{
			get
			{
				return _UcfabMatrix2Key81;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key81 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key82
		{
			get
			{
				return _UcfabMatrix2Key82;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key82 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key83
		{
			get
			{
				return _UcfabMatrix2Key83;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key83 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key84
		{
			get
			{
				return _UcfabMatrix2Key84;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key84 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key85
		{
			get
			{
				return _UcfabMatrix2Key85;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key85 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key86
		{
			get
			{
				return _UcfabMatrix2Key86;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key86 = value;
			}
		}
		internal virtual UCFABMatrix2Key UcfabMatrix2Key87
		{
			get
			{
				return _UcfabMatrix2Key87;
			}

			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				_UcfabMatrix2Key87 = value;
			}
		}
	}
}
