#pragma warning disable CS1591

using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace FlexKeyMatrixEditor
{
    public partial class FrmFormatAB : System.Windows.Forms.Form
    {

        internal virtual UCFABMatrix2Key UcfabMatrix2Key68 { [DebuggerNonUserCode] get => _UcfabMatrix2Key68; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key68 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key69 { [DebuggerNonUserCode] get => _UcfabMatrix2Key69; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key69 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key70 { [DebuggerNonUserCode] get => _UcfabMatrix2Key70; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key70 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key71 { [DebuggerNonUserCode] get => _UcfabMatrix2Key71; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key71 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key72 { [DebuggerNonUserCode] get => _UcfabMatrix2Key72; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key72 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key73 { [DebuggerNonUserCode] get => _UcfabMatrix2Key73; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key73 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key74 { [DebuggerNonUserCode] get => _UcfabMatrix2Key74; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key74 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key75 { [DebuggerNonUserCode] get => _UcfabMatrix2Key75; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key75 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key76 { [DebuggerNonUserCode] get => _UcfabMatrix2Key76; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key76 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key77 { [DebuggerNonUserCode] get => _UcfabMatrix2Key77; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key77 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key78 { [DebuggerNonUserCode] get => _UcfabMatrix2Key78; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key78 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key79 { [DebuggerNonUserCode] get => _UcfabMatrix2Key79; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key79 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key80 { [DebuggerNonUserCode] get => _UcfabMatrix2Key80; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key80 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key81 { [DebuggerNonUserCode] get => _UcfabMatrix2Key81; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key81 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key82 { [DebuggerNonUserCode] get => _UcfabMatrix2Key82; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key82 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key83 { [DebuggerNonUserCode] get => _UcfabMatrix2Key83; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key83 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key84 { [DebuggerNonUserCode] get => _UcfabMatrix2Key84; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key84 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key85 { [DebuggerNonUserCode] get => _UcfabMatrix2Key85; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key85 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key86 { [DebuggerNonUserCode] get => _UcfabMatrix2Key86; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key86 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key87 { [DebuggerNonUserCode] get => _UcfabMatrix2Key87; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key87 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key88 { [DebuggerNonUserCode] get => _UcfabMatrix2Key88; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key88 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key89 { [DebuggerNonUserCode] get => _UcfabMatrix2Key89; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key89 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key90 { [DebuggerNonUserCode] get => _UcfabMatrix2Key90; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key90 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key91 { [DebuggerNonUserCode] get => _UcfabMatrix2Key91; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key91 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key92 { [DebuggerNonUserCode] get => _UcfabMatrix2Key92; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key92 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key93 { [DebuggerNonUserCode] get => _UcfabMatrix2Key93; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key93 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key94 { [DebuggerNonUserCode] get => _UcfabMatrix2Key94; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key94 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key95 { [DebuggerNonUserCode] get => _UcfabMatrix2Key95; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key95 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key96 { [DebuggerNonUserCode] get => _UcfabMatrix2Key96; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key96 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key97 { [DebuggerNonUserCode] get => _UcfabMatrix2Key97; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key97 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key98 { [DebuggerNonUserCode] get => _UcfabMatrix2Key98; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key98 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key99 { [DebuggerNonUserCode] get => _UcfabMatrix2Key99; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key99 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key100 { [DebuggerNonUserCode] get => _UcfabMatrix2Key100; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key100 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key101 { [DebuggerNonUserCode] get => _UcfabMatrix2Key101; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key101 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key102 { [DebuggerNonUserCode] get => _UcfabMatrix2Key102; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key102 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key103 { [DebuggerNonUserCode] get => _UcfabMatrix2Key103; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key103 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key104 { [DebuggerNonUserCode] get => _UcfabMatrix2Key104; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key104 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key105 { [DebuggerNonUserCode] get => _UcfabMatrix2Key105; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key105 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key106 { [DebuggerNonUserCode] get => _UcfabMatrix2Key106; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key106 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key107 { [DebuggerNonUserCode] get => _UcfabMatrix2Key107; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key107 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key108 { [DebuggerNonUserCode] get => _UcfabMatrix2Key108; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key108 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key109 { [DebuggerNonUserCode] get => _UcfabMatrix2Key109; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key109 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key110 { [DebuggerNonUserCode] get => _UcfabMatrix2Key110; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key110 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key111 { [DebuggerNonUserCode] get => _UcfabMatrix2Key111; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key111 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key112 { [DebuggerNonUserCode] get => _UcfabMatrix2Key112; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key112 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key113 { [DebuggerNonUserCode] get => _UcfabMatrix2Key113; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key113 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key114 { [DebuggerNonUserCode] get => _UcfabMatrix2Key114; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key114 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key115 { [DebuggerNonUserCode] get => _UcfabMatrix2Key115; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key115 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key116 { [DebuggerNonUserCode] get => _UcfabMatrix2Key116; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key116 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key117 { [DebuggerNonUserCode] get => _UcfabMatrix2Key117; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key117 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key118 { [DebuggerNonUserCode] get => _UcfabMatrix2Key118; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key118 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key119 { [DebuggerNonUserCode] get => _UcfabMatrix2Key119; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key119 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key120 { [DebuggerNonUserCode] get => _UcfabMatrix2Key120; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key120 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key121 { [DebuggerNonUserCode] get => _UcfabMatrix2Key121; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key121 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key122 { [DebuggerNonUserCode] get => _UcfabMatrix2Key122; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key122 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key123 { [DebuggerNonUserCode] get => _UcfabMatrix2Key123; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key123 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key124 { [DebuggerNonUserCode] get => _UcfabMatrix2Key124; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key124 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key125 { [DebuggerNonUserCode] get => _UcfabMatrix2Key125; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key125 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key126 { [DebuggerNonUserCode] get => _UcfabMatrix2Key126; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key126 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key127 { [DebuggerNonUserCode] get => _UcfabMatrix2Key127; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key127 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key128 { [DebuggerNonUserCode] get => _UcfabMatrix2Key128; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key128 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key129 { [DebuggerNonUserCode] get => _UcfabMatrix2Key129; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key129 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key130 { [DebuggerNonUserCode] get => _UcfabMatrix2Key130; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key130 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key131 { [DebuggerNonUserCode] get => _UcfabMatrix2Key131; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key131 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key132 { [DebuggerNonUserCode] get => _UcfabMatrix2Key132; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key132 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key133 { [DebuggerNonUserCode] get => _UcfabMatrix2Key133; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key133 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key134 { [DebuggerNonUserCode] get => _UcfabMatrix2Key134; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key134 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key135 { [DebuggerNonUserCode] get => _UcfabMatrix2Key135; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key135 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key136 { [DebuggerNonUserCode] get => _UcfabMatrix2Key136; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key136 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key137 { [DebuggerNonUserCode] get => _UcfabMatrix2Key137; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key137 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key138 { [DebuggerNonUserCode] get => _UcfabMatrix2Key138; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key138 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key139 { [DebuggerNonUserCode] get => _UcfabMatrix2Key139; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key139 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key140 { [DebuggerNonUserCode] get => _UcfabMatrix2Key140; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key140 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key141 { [DebuggerNonUserCode] get => _UcfabMatrix2Key141; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key141 = value; }

        internal virtual UCFABMatrix2Key UcfabMatrix2Key142 { [DebuggerNonUserCode] get => _UcfabMatrix2Key142; [MethodImpl(MethodImplOptions.Synchronized)] [DebuggerNonUserCode] set => _UcfabMatrix2Key142 = value; }
    }
}
