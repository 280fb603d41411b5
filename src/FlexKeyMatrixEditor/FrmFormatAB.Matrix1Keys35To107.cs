using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
namespace FlexKeyMatrixEditor
{
    public partial class FrmFormatAB : Form
    {
        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key35
        {
            get
            {
                return _UcfabMatrix1Key35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key35 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key36
        {
            get
            {
                return _UcfabMatrix1Key36;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key36 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key37
        {
            get
            {
                return _UcfabMatrix1Key37;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key37 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key38
        {
            get
            {
                return _UcfabMatrix1Key38;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key38 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key39
        {
            get
            {
                return _UcfabMatrix1Key39;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key39 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key40
        {
            get
            {
                return _UcfabMatrix1Key40;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key40 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key41
        {
            get
            {
                return _UcfabMatrix1Key41;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key41 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key42
        {
            get
            {
                return _UcfabMatrix1Key42;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key42 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key43
        {
            get
            {
                return _UcfabMatrix1Key43;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key43 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key44
        {
            get
            {
                return _UcfabMatrix1Key44;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key44 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key45
        {
            get
            {
                return _UcfabMatrix1Key45;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key45 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key46
        {
            get
            {
                return _UcfabMatrix1Key46;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key46 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key47
        {
            get
            {
                return _UcfabMatrix1Key47;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key47 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key48
        {
            get
            {
                return _UcfabMatrix1Key48;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key48 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key49
        {
            get
            {
                return _UcfabMatrix1Key49;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key49 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key50
        {
            get
            {
                return _UcfabMatrix1Key50;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key50 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key51
        {
            get
            {
                return _UcfabMatrix1Key51;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key51 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key52
        {
            get
            {
                return _UcfabMatrix1Key52;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key52 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key53
        {
            get
            {
                return _UcfabMatrix1Key53;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key53 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key54
        {
            get
            {
                return _UcfabMatrix1Key54;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key54 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key55
        {
            get
            {
                return _UcfabMatrix1Key55;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key55 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key56
        {
            get
            {
                return _UcfabMatrix1Key56;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key56 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key57
        {
            get
            {
                return _UcfabMatrix1Key57;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key57 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key58
        {
            get
            {
                return _UcfabMatrix1Key58;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key58 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key59
        {
            get
            {
                return _UcfabMatrix1Key59;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key59 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key60
        {
            get
            {
                return _UcfabMatrix1Key60;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key60 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key61
        {
            get
            {
                return _UcfabMatrix1Key61;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key61 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key62
        {
            get
            {
                return _UcfabMatrix1Key62;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key62 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key63
        {
            get
            {
                return _UcfabMatrix1Key63;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key63 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key64
        {
            get
            {
                return _UcfabMatrix1Key64;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key64 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key65
        {
            get
            {
                return _UcfabMatrix1Key65;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key65 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key66
        {
            get
            {
                return _UcfabMatrix1Key66;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key66 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key67
        {
            get
            {
                return _UcfabMatrix1Key67;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key67 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key68
        {
            get
            {
                return _UcfabMatrix1Key68;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key68 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key69
        {
            get
            {
                return _UcfabMatrix1Key69;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key69 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key70
        {
            get
            {
                return _UcfabMatrix1Key70;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key70 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key71
        {
            get
            {
                return _UcfabMatrix1Key71;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key71 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key72
        {
            get
            {
                return _UcfabMatrix1Key72;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key72 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key73
        {
            get
            {
                return _UcfabMatrix1Key73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key73 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key74
        {
            get
            {
                return _UcfabMatrix1Key74;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key74 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key75
        {
            get
            {
                return _UcfabMatrix1Key75;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key75 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key76
        {
            get
            {
                return _UcfabMatrix1Key76;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key76 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key77
        {
            get
            {
                return _UcfabMatrix1Key77;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key77 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key78
        {
            get
            {
                return _UcfabMatrix1Key78;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key78 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key79
        {
            get
            {
                return _UcfabMatrix1Key79;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key79 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key80
        {
            get
            {
                return _UcfabMatrix1Key80;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key80 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key81
        {
            get
            {
                return _UcfabMatrix1Key81;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key81 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key82
        {
            get
            {
                return _UcfabMatrix1Key82;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key82 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key83
        {
            get
            {
                return _UcfabMatrix1Key83;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key83 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key84
        {
            get
            {
                return _UcfabMatrix1Key84;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key84 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key85
        {
            get
            {
                return _UcfabMatrix1Key85;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key85 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key86
        {
            get
            {
                return _UcfabMatrix1Key86;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key86 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key87
        {
            get
            {
                return _UcfabMatrix1Key87;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key87 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key88
        {
            get
            {
                return _UcfabMatrix1Key88;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key88 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key89
        {
            get
            {
                return _UcfabMatrix1Key89;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key89 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key90
        {
            get
            {
                return _UcfabMatrix1Key90;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key90 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key91
        {
            get
            {
                return _UcfabMatrix1Key91;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key91 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key92
        {
            get
            {
                return _UcfabMatrix1Key92;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key92 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key93
        {
            get
            {
                return _UcfabMatrix1Key93;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key93 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key94
        {
            get
            {
                return _UcfabMatrix1Key94;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key94 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key95
        {
            get
            {
                return _UcfabMatrix1Key95;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key95 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key96
        {
            get
            {
                return _UcfabMatrix1Key96;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key96 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key97
        {
            get
            {
                return _UcfabMatrix1Key97;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key97 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key98
        {
            get
            {
                return _UcfabMatrix1Key98;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key98 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key99
        {
            get
            {
                return _UcfabMatrix1Key99;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key99 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key100
        {
            get
            {
                return _UcfabMatrix1Key100;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key100 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key101
        {
            get
            {
                return _UcfabMatrix1Key101;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key101 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key102
        {
            get
            {
                return _UcfabMatrix1Key102;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key102 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key103
        {
            get
            {
                return _UcfabMatrix1Key103;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key103 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key104
        {
            get
            {
                return _UcfabMatrix1Key104;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key104 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key105
        {
            get
            {
                return _UcfabMatrix1Key105;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key105 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key106
        {
            get
            {
                return _UcfabMatrix1Key106;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key106 = value;
            }
        }

        [DebuggerNonUserCode()]
        internal virtual UCFABMatrix1Key UcfabMatrix1Key107
        {
            get
            {
                return _UcfabMatrix1Key107;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _UcfabMatrix1Key107 = value;
            }
        }
    }
}
