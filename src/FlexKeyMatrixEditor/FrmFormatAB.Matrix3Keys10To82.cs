/*
 * Exposes seventy-three UCFABMatrix3Key references on the form, one for each key number from 10
 * through 82, each as an internal virtual property over a field named like the property with a
 * leading underscore. Every getter returns its field without locking. Every setter only stores the
 * given value and is marked MethodImplOptions.Synchronized, so concurrent writes run one at a time
 * on the FrmFormatAB instance itself. The slots share no state beyond that common lock and need no
 * call order. Nothing here creates, lays out or adds the controls to the form; the properties only
 * hold and hand out references.
 */
namespace FlexKeyMatrixEditor
{
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;

    public partial class FrmFormatAB : Form
    {

        /// <summary>
        /// Property and field numbers match one to one, so UcfabMatrix3Key10 touches only
        /// _UcfabMatrix3Key10 and no other slot. Because the property is internal, only types in
        /// the same assembly, or a friend assembly, can override it. An override may replace just
        /// one accessor, and the other accessor keeps the code below.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key10
        {
            // This getter holds no lock, so it can run while a setter on another thread is inside
            // its synchronized body. Storing a reference is atomic in .NET, so the caller receives
            // either the old value or the new one, never a torn mix.
            get
            {
                // Returns the field as it stands, with no lazy creation. If nothing has been
                // stored and the field has no initializer, the result is null, and a caller that
                // dereferences it throws NullReferenceException.
                return this._UcfabMatrix3Key10;
            }

            // MethodImplOptions.Synchronized on an instance accessor locks the object itself,
            // exactly as lock(this) would. This setter therefore waits while any other
            // synchronized member or lock(this) block on the same FrmFormatAB runs, and those wait
            // for it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The store is the whole body. Null is accepted, and the same control may be
                // stored in several slots. Storing the value already held still takes the lock and
                // writes again, with no change check, no event, and nothing done to the previous
                // value.
                this._UcfabMatrix3Key10 = value;
            }
        }

        /// <summary>
        /// Numbers run without gaps from 10 to 82, so this file holds 82 − 10 + 1 = 73 slot
        /// properties. Key 11 is the second of them and is shaped exactly like key 10.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key11
        {
            get
            {
                return this._UcfabMatrix3Key11;
            }

            // The lock guards only the store into the field and gives no thread safety to members
            // of the stored object. If that object is a Windows Forms control, it still has to be
            // used from the thread that created its handle.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key11 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key12
        {
            get
            {
                return this._UcfabMatrix3Key12;
            }

            // When two threads set UcfabMatrix3Key12 at once, the lock runs them one after the
            // other and the later store wins. A getter call that slips in between them returns the
            // first value.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key12 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key13
        {
            get
            {
                return this._UcfabMatrix3Key13;
            }

            // Every setter in this file locks the same object, so setting key 13 on one thread and
            // key 14 on another also run one after the other, even though they write different
            // fields.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key13 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key14
        {
            get
            {
                return this._UcfabMatrix3Key14;
            }

            // The Synchronized flag belongs to this accessor alone and is not inherited. An
            // override of UcfabMatrix3Key14 in a derived form locks only if its own setter carries
            // the same attribute.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key14 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key15
        {
            get
            {
                return this._UcfabMatrix3Key15;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key15 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key16
        {
            get
            {
                return this._UcfabMatrix3Key16;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Assigning null clears slot 16, and later reads return null until another value
                // is stored.
                this._UcfabMatrix3Key16 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key17
        {
            get
            {
                return this._UcfabMatrix3Key17;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key17 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key18
        {
            get
            {
                return this._UcfabMatrix3Key18;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key18 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key19
        {
            get
            {
                return this._UcfabMatrix3Key19;
            }

            // The form's monitor is reentrant. A thread already holding lock(this) on the form, or
            // running another synchronized member of it, can call this setter without deadlocking
            // on itself.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key19 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key20
        {
            get
            {
                return this._UcfabMatrix3Key20;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key20 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key21
        {
            get
            {
                // Reading has no side effects and costs one field load, so calling the getter
                // repeatedly in a loop returns the same reference until some setter changes it.
                return this._UcfabMatrix3Key21;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key21 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key22
        {
            get
            {
                return this._UcfabMatrix3Key22;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key22 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key23
        {
            get
            {
                return this._UcfabMatrix3Key23;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key23 = value;
            }
        }

        /// <summary>
        /// Internal visibility lets any type in the assembly call this setter, so its lock on the
        /// form also matters for callers that are not part of FrmFormatAB.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key24
        {
            get
            {
                return this._UcfabMatrix3Key24;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key24 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key25
        {
            get
            {
                return this._UcfabMatrix3Key25;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key25 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key26
        {
            get
            {
                return this._UcfabMatrix3Key26;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The old value is simply overwritten. Nothing in this setter releases it,
                // notifies it, or detaches it from wherever else it is referenced.
                this._UcfabMatrix3Key26 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key27
        {
            get
            {
                return this._UcfabMatrix3Key27;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key27 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key28
        {
            get
            {
                return this._UcfabMatrix3Key28;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key28 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key29
        {
            get
            {
                return this._UcfabMatrix3Key29;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key29 = value;
            }
        }

        /// <summary>
        /// Uses of UcfabMatrix3Key30 inside FrmFormatAB still go through virtual dispatch. On a
        /// derived form that overrides it, they run the override, not these accessors.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key30
        {
            get
            {
                return this._UcfabMatrix3Key30;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key30 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key31
        {
            get
            {
                return this._UcfabMatrix3Key31;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key31 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key32
        {
            get
            {
                return this._UcfabMatrix3Key32;
            }

            // The lock is held only briefly because the body is one assignment. A caller mostly
            // waits only as long as some other holder of the form's monitor keeps it.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key32 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key33
        {
            get
            {
                return this._UcfabMatrix3Key33;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key33 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key34
        {
            get
            {
                return this._UcfabMatrix3Key34;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key34 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key35
        {
            get
            {
                return this._UcfabMatrix3Key35;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key35 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key36
        {
            get
            {
                // The setter's lock does not cover this read, so nothing here orders a read of key
                // 36 against a write on another thread. Code that needs a read to follow a
                // specific write has to arrange that itself.
                return this._UcfabMatrix3Key36;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key36 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key37
        {
            get
            {
                return this._UcfabMatrix3Key37;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key37 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key38
        {
            get
            {
                return this._UcfabMatrix3Key38;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Nothing is validated beyond the compiler's type check, so any value assignable
                // to UCFABMatrix3Key can be stored here.
                this._UcfabMatrix3Key38 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key39
        {
            get
            {
                return this._UcfabMatrix3Key39;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key39 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key40
        {
            get
            {
                // Key 40 is the thirty-first slot here, since 40 − 10 + 1 = 31. Every whole number
                // from 10 to 82 has exactly one property, so none is skipped.
                return this._UcfabMatrix3Key40;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key40 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key41
        {
            get
            {
                return this._UcfabMatrix3Key41;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key41 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key42
        {
            get
            {
                return this._UcfabMatrix3Key42;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key42 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key43
        {
            get
            {
                return this._UcfabMatrix3Key43;
            }

            // A background thread setting key 43 blocks while another thread is inside any
            // synchronized member of the form. Reads through the getters never block this way
            // because they take no lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key43 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key44
        {
            get
            {
                return this._UcfabMatrix3Key44;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key44 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key45
        {
            get
            {
                return this._UcfabMatrix3Key45;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key45 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key46
        {
            get
            {
                return this._UcfabMatrix3Key46;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key46 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key47
        {
            get
            {
                return this._UcfabMatrix3Key47;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Slots have no ordering rule: key 47 may be set before or after any other, and
                // setting it never changes another slot's field.
                this._UcfabMatrix3Key47 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key48
        {
            get
            {
                return this._UcfabMatrix3Key48;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key48 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key49
        {
            get
            {
                return this._UcfabMatrix3Key49;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key49 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key50
        {
            get
            {
                return this._UcfabMatrix3Key50;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key50 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key51
        {
            get
            {
                return this._UcfabMatrix3Key51;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key51 = value;
            }
        }

        /// <summary>
        /// All seventy-three slots have exactly the type UCFABMatrix3Key, so code that walks keys
        /// 10 to 82 can handle every result the same way.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key52
        {
            get
            {
                return this._UcfabMatrix3Key52;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key52 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key53
        {
            get
            {
                return this._UcfabMatrix3Key53;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key53 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key54
        {
            get
            {
                return this._UcfabMatrix3Key54;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key54 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key55
        {
            get
            {
                return this._UcfabMatrix3Key55;
            }

            // The lock object is the form itself, so code elsewhere that runs lock on an
            // FrmFormatAB instance also holds off this setter for as long as it keeps that lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key55 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key56
        {
            get
            {
                return this._UcfabMatrix3Key56;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key56 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key57
        {
            get
            {
                return this._UcfabMatrix3Key57;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key57 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key58
        {
            get
            {
                return this._UcfabMatrix3Key58;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key58 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key59
        {
            get
            {
                // Code in the class that reads _UcfabMatrix3Key59 directly bypasses this getter,
                // and so bypasses any override of it in a derived form.
                return this._UcfabMatrix3Key59;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key59 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key60
        {
            get
            {
                return this._UcfabMatrix3Key60;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key60 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key61
        {
            get
            {
                return this._UcfabMatrix3Key61;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // A direct write to the field elsewhere in the class skips both this lock and any
                // override, so only writes made through the property run one at a time.
                this._UcfabMatrix3Key61 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key62
        {
            get
            {
                return this._UcfabMatrix3Key62;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key62 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key63
        {
            get
            {
                return this._UcfabMatrix3Key63;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key63 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key64
        {
            get
            {
                return this._UcfabMatrix3Key64;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key64 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key65
        {
            get
            {
                return this._UcfabMatrix3Key65;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key65 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key66
        {
            get
            {
                return this._UcfabMatrix3Key66;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key66 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key67
        {
            get
            {
                return this._UcfabMatrix3Key67;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key67 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key68
        {
            get
            {
                return this._UcfabMatrix3Key68;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key68 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key69
        {
            get
            {
                // Like every getter here, this one is virtual. An override can return something
                // other than the stored field, and callers of the property then see that instead.
                return this._UcfabMatrix3Key69;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key69 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key70
        {
            get
            {
                return this._UcfabMatrix3Key70;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key70 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key71
        {
            get
            {
                return this._UcfabMatrix3Key71;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key71 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key72
        {
            get
            {
                return this._UcfabMatrix3Key72;
            }

            // The attribute and the accessor form one unit. Removing the attribute from this
            // setter alone leaves key 72 unsynchronized while all other slots still lock.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key72 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key73
        {
            get
            {
                return this._UcfabMatrix3Key73;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key73 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key74
        {
            get
            {
                return this._UcfabMatrix3Key74;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key74 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key75
        {
            get
            {
                return this._UcfabMatrix3Key75;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key75 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key76
        {
            get
            {
                return this._UcfabMatrix3Key76;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Storing the same instance in key 76 and in another slot makes both properties
                // return that one instance.
                this._UcfabMatrix3Key76 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key77
        {
            get
            {
                return this._UcfabMatrix3Key77;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key77 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key78
        {
            get
            {
                return this._UcfabMatrix3Key78;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key78 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key79
        {
            get
            {
                return this._UcfabMatrix3Key79;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key79 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key80
        {
            get
            {
                // Returns the stored value as it is, without checking that it is still usable. If
                // the stored object has since been disposed elsewhere, this getter still returns
                // it.
                return this._UcfabMatrix3Key80;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key80 = value;
            }
        }

        internal virtual UCFABMatrix3Key UcfabMatrix3Key81
        {
            get
            {
                return this._UcfabMatrix3Key81;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._UcfabMatrix3Key81 = value;
            }
        }

        /// <summary>
        /// Key 82 ends the run. No property here covers a number below 10 or above 82, so a slot
        /// number outside that range has nothing to reach in this file.
        /// </summary>
        internal virtual UCFABMatrix3Key UcfabMatrix3Key82
        {
            get
            {
                // As with key 10, reading key 82 before anything is stored returns the field's
                // initial value, which for a reference field without an initializer is null.
                return this._UcfabMatrix3Key82;
            }

            // This setter takes the same instance lock as the other seventy-two setters, so writes
            // to key 82 also wait for writes to keys 10 through 81.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // After this store returns and the lock is released, a getter call on the same
                // thread sees the new value at once.
                this._UcfabMatrix3Key82 = value;
            }
        }
    }
}
