/*
 * Exposes seventy-five UCFABMatrix1Key control references, numbered 10 through 84, as internal
 * virtual properties of the FrmFormatAB form, each reading and writing its own same-numbered
 * backing field. Reads return the field directly and take no lock. Every setter is marked
 * Synchronized, so it holds the monitor of the form instance while it stores the new reference,
 * and the 75 setters therefore run one at a time and wait on any other code that holds a lock on
 * that form. No setter validates, wires up or releases the control it replaces, and a derived form
 * may override either accessor of any number.
 */
namespace FlexKeyMatrixEditor
{
    public partial class FrmFormatAB : System.Windows.Forms.Form
    {
        /// <summary>
        /// Gives code in this assembly the UCFABMatrix1Key control held for number 10. Because the
        /// property is virtual, a form derived from FrmFormatAB can replace the get or the set;
        /// callers going through the property then reach the override, while code that reads or
        /// writes _UcfabMatrix1Key10 directly bypasses it.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key10
        {
            // DebuggerNonUserCode affects only debugging. With Just My Code on, the debugger steps
            // over this accessor, so stepping into an expression that reads the property moves on
            // to the caller's next statement; removing the attribute changes nothing at run time.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // Returns the field exactly as stored, with no null check and no lazy creation, so
                // whoever dereferences the result has to handle whatever was last assigned, null
                // included.
                return this._UcfabMatrix1Key10;
            }

            // MethodImplOptions.Synchronized on an instance accessor makes the runtime hold the
            // monitor of the form object itself for the whole body. Every setter here shares that
            // one lock, so a thread setting number 10 waits while another thread is inside the
            // setter for number 55 on the same form, and both wait on any code holding a lock on
            // that form object.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A plain reference store. This setter does not remove the previous control from a
                // Controls collection, unsubscribe it from events or dispose it; assigning null is
                // accepted and just empties the reference, and assigning the control already held
                // leaves everything as it was.
                this._UcfabMatrix1Key10 = value;
            }
        }

        /// <summary>
        /// The property and its backing field share the numeric suffix, here 11, and that pairing
        /// is the only thing tying a number to a control; if a property read a neighbour's field,
        /// callers would receive the wrong control with no error raised.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key11
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // The getter takes no lock, so a read never waits for a setter running on another
                // thread. Since the runtime writes object references atomically, a concurrent read
                // yields either the old control or the new one, never a mix of the two.
                return this._UcfabMatrix1Key11;
            }

            // Each set takes and releases the lock on its own. Reading number 11, finding null and
            // then assigning it is therefore not atomic as a whole: another thread can assign
            // between the read and the write unless the caller locks the form around both steps.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key11 = value;
            }
        }

        /// <summary>
        /// An override of this property in a derived form does not pick up
        /// MethodImplOptions.Synchronized, because that option belongs to the method it is declared
        /// on; the override's setter runs without the form lock unless it declares the option
        /// itself.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key12
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key12;
            }

            // The monitor behind Synchronized is reentrant: a thread that already holds the lock
            // on this form, for example inside lock(form) around a group of assignments, enters
            // this setter at once instead of deadlocking on itself.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key12 = value;
            }
        }

        /// <summary>
        /// The declared type limits what can be stored: only a UCFABMatrix1Key, or an instance of a
        /// class derived from it, compiles as the value passed to the setter.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key13
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key13;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Storing a reference does not touch the control's window handle, so the
                // assignment itself is not tied to the UI thread; calls later made on the returned
                // control are, under the Windows Forms rule that a control be used from the thread
                // that created its handle.
                this._UcfabMatrix1Key13 = value;
            }
        }

        /// <summary>
        /// Visibility is internal, so any class in the same assembly can read or replace this
        /// control, not only FrmFormatAB itself.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key14
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // Repeated reads within one method return the same reference unless a setter runs
                // in between, which can happen on another thread because reads and writes do not
                // share a lock.
                return this._UcfabMatrix1Key14;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key14 = value;
            }
        }

        /// <summary>
        /// These are instance members, so each FrmFormatAB object keeps its own 75 references and
        /// its own lock; setters on two open forms of this type never wait on each other.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key15
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key15;
            }

            // Populating all numbers from 10 to 84 in one pass means 75 separate lock
            // acquisitions, one per setter, because no member here batches assignments under a
            // single lock.
            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key15 = value;
            }
        }

        /// <summary>
        /// Nothing in these accessors clears the field when the form closes, so the getter keeps
        /// returning the stored control afterwards; whether that control can still be used then
        /// depends on its own state.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key16
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key16;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The setter raises no event after the store, so code that shows, lays out or
                // reacts to the control has to act on the new reference itself.
                this._UcfabMatrix1Key16 = value;
            }
        }

        /// <summary>
        /// The getter and setter here differ from their neighbours only in the suffix 17, so a
        /// change to the accessor pattern has to be carried to all 75 properties to keep the
        /// numbers behaving alike.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key17
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key17;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key17 = value;
            }
        }

        /// <summary>
        /// Because reads are unlocked and writes are locked, holding the form's lock does not stop
        /// other threads from reading number 18; it only stops them from assigning this or any
        /// other number in the run.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key18
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key18;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // If value is a control already held under another number, say 17, the setter
                // accepts it and two numbers then refer to one control; no uniqueness check
                // happens here.
                this._UcfabMatrix1Key18 = value;
            }
        }

        /// <summary>
        /// A derived form may override only one accessor: overriding just the getter keeps this
        /// base setter, and with it the Synchronized lock, for writes, while overriding just the
        /// setter keeps the unlocked base getter for reads.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key19
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key19;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key19 = value;
            }
        }

        /// <summary>
        /// Positions follow from the suffix: number n in the run 10 through 84 is entry n − 9, so
        /// number 20 is the 11th of 75, and code that maps a key index onto these properties has to
        /// apply that same offset.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key20
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key20;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key20 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key21
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // Holding this reference keeps the control reachable for as long as the form
                // object itself is, even after the control has been taken off screen, since no
                // accessor here ever resets the field.
                return this._UcfabMatrix1Key21;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key21 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key22
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key22;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The store cannot fail for any value of the declared type, so the setter always
                // completes and the runtime releases the form lock on return, leaving no partial
                // state to unwind.
                this._UcfabMatrix1Key22 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key23
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key23;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key23 = value;
            }
        }

        /// <summary>
        /// A worker thread that holds lock(form) and then waits on the UI thread, for instance
        /// through Control.Invoke, deadlocks if the UI thread is at that moment trying to run this
        /// or any other setter here, because the setter needs the same lock.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key24
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key24;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key24 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key25
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key25;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key25 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key26
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key26;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key26 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key27
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key27;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assignments are last-writer-wins: when two threads set number 27, the lock
                // orders them, and the value stored by whichever runs second is what later reads
                // return.
                this._UcfabMatrix1Key27 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key28
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key28;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key28 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key29
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key29;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key29 = value;
            }
        }

        /// <summary>
        /// Inside FrmFormatAB, this.UcfabMatrix1Key30 also goes through virtual dispatch, so when
        /// the object is really a derived form that overrides the property, even the form's own
        /// code reaches the override.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key30
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key30;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key30 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key31
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key31;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key31 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key32
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key32;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key32 = value;
            }
        }

        /// <summary>
        /// Only the setter is synchronized; marking the getter the same way would make every read
        /// wait on the form lock too, which would stall reads whenever any code holds that lock for
        /// long.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key33
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key33;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key33 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key34
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key34;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key34 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key35
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key35;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key35 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key36
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key36;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A derived override that calls base.UcfabMatrix1Key36 = value reaches this body
                // and so holds the form lock for the store, even if the override itself is not
                // declared synchronized.
                this._UcfabMatrix1Key36 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key37
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key37;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key37 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key38
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key38;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key38 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key39
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key39;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key39 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key40
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key40;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key40 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key41
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key41;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key41 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key42
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                // Callers reading several numbers in turn, say 41, 42 and 43, make three
                // independent reads with no lock between them, so a concurrent setter may change
                // one of them partway through the sequence.
                return this._UcfabMatrix1Key42;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key42 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key43
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key43;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key43 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key44
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key44;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key44 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key45
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key45;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key45 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key46
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key46;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key46 = value;
            }
        }

        /// <summary>
        /// Number 47 is the 38th of the 75 entries (47 − 9 = 38), with 37 properties before it and
        /// 37 after, all following exactly this shape.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key47
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key47;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key47 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key48
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key48;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key48 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key49
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key49;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key49 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key50
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key50;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Assigning a control here does not make it a child of the form or place it on
                // screen; adding it to a container, if wanted, is separate work this setter does
                // not do.
                this._UcfabMatrix1Key50 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key51
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key51;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key51 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key52
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key52;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key52 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key53
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key53;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key53 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key54
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key54;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key54 = value;
            }
        }

        /// <summary>
        /// Stepping into reads or writes of number 55 under the debugger requires Just My Code to
        /// be off, because both accessors are marked as non-user code.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key55
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key55;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key55 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key56
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key56;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key56 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key57
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key57;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key57 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key58
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key58;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key58 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key59
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key59;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key59 = value;
            }
        }

        /// <summary>
        /// The getter does no work beyond the field load, so caching its result gains nothing;
        /// rereading the property always yields the currently stored control, which a cached copy
        /// could miss after another set.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key60
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key60;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key60 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key61
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key61;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key61 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key62
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key62;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key62 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key63
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key63;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key63 = value;
            }
        }

        /// <summary>
        /// The lock object is the form instance, reachable by any code holding a reference to the
        /// form, so a long-running lock(form) anywhere delays every setter from 10 to 84 on that
        /// form, this one for number 64 included.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key64
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key64;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key64 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key65
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key65;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key65 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key66
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key66;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key66 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key67
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key67;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key67 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key68
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key68;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // The store is the only statement between lock entry and exit, so the lock is held
                // for a single field write and the cost of Synchronized here is the acquisition
                // itself rather than long waits behind other setters.
                this._UcfabMatrix1Key68 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key69
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key69;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key69 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key70
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key70;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key70 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key71
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key71;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key71 = value;
            }
        }

        /// <summary>
        /// A derived override whose getter returns something other than what the base setter stored
        /// would make reads of number 72 disagree with writes, so an override of either accessor
        /// has to stay consistent with the other.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key72
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key72;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key72 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key73
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key73;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key73 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key74
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key74;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key74 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key75
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key75;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key75 = value;
            }
        }

        /// <summary>
        /// Null is a legal stored value for every number, so code that walks numbers 10 to 84 and
        /// uses each control needs a null check per entry unless every setter has already been
        /// given a real control.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key76
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key76;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key76 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key77
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key77;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key77 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key78
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key78;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key78 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key79
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key79;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key79 = value;
            }
        }

        /// <summary>
        /// Numbers 80 to 84 are the last five of the run, positions 71 to 75, and use the same
        /// unchecked getter and locked setter as the rest, with nothing special at the end of the
        /// range.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key80
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key80;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key80 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key81
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key81;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key81 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key82
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key82;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key82 = value;
            }
        }

        internal virtual UCFABMatrix1Key UcfabMatrix1Key83
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key83;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix1Key83 = value;
            }
        }

        /// <summary>
        /// Number 84 closes the run: 84 − 10 + 1 = 75 properties in all, and its position 84 − 9 =
        /// 75 confirms it is the last.
        /// </summary>
        internal virtual UCFABMatrix1Key UcfabMatrix1Key84
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._UcfabMatrix1Key84;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // As in the other 74 setters, this store is the only statement, so the lock taken
                // for number 84 is released as soon as the new reference is in the field.
                this._UcfabMatrix1Key84 = value;
            }
        }
    }
}
