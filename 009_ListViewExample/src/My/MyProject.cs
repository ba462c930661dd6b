/*
 * Provides lazily created singletons behind static properties. Each property reads a
 * ThreadSafeObjectProvider whose thread-static field builds its object on first use on a given
 * thread, so two threads reading the same property get different objects. MyForms adds a default
 * Form1 instance that is rebuilt after disposal, can be torn down only by assigning null, and is
 * guarded against recursive creation by a per-thread table of types under construction.
 * MyWebServices has simpler create and release helpers that neither check for disposal, nor
 * dispose, nor detect recursion.
 */
using global::System;
using global::System.Collections;
using global::System.Collections.Generic;
using global::System.ComponentModel;
using global::System.ComponentModel.Design;
using global::System.Diagnostics;
using global::System.Drawing;
using global::System.Runtime.CompilerServices;
using global::System.Runtime.InteropServices;
using global::System.Windows.Forms;

using global::Microsoft.VisualBasic;
using global::Microsoft.VisualBasic.CompilerServices;

namespace ListViewExample.My
{
    [global::Microsoft.VisualBasic.HideModuleName()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "10.0.0.0")]
    internal static partial class MyProject
    {

        [MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal sealed partial class MyForms
        {

            /// <summary>
            /// Backing field for the default Form1. It is null until Form1 is first read and is
            /// reset to null when the property is set to null.
            /// </summary>
            public Form1 m_Form1;

            /// <summary>
            /// There is one table per thread, created on the first form construction on that
            /// thread. A key that is present means that form type's constructor is still running on
            /// this thread.
            /// </summary>
            [ThreadStatic()]
            private static Hashtable m_FormBeingCreated;

            public Form1 Form1
            {
                [DebuggerHidden()]
                get
                {
                    // A null or disposed form is replaced here, so after Form1 is closed and
                    // disposed, the next read returns a fresh instance rather than the dead one.
                    this.m_Form1 = Create__Instance__<Form1>(this.m_Form1);
                    return this.m_Form1;
                }
                [DebuggerHidden()]
                set
                {
                    // Assigning the current value, including null while the field is already null,
                    // does nothing, so Dispose__Instance__ never receives a null form.
                    if (ReferenceEquals(value, this.m_Form1))
                        return;
                    // Any non-null value other than the current form is rejected; clearing to null
                    // is the only allowed change.
                    if (value is object)
                        throw new ArgumentException("Property can only be set to Nothing");
                    this.Dispose__Instance__(ref this.m_Form1);
                }
            }

            [DebuggerHidden()]
            private static T Create__Instance__<T>(T Instance) where T : Form, new()
            {
                // Used in the exception filter below. It records the exception in ProjectData as a
                // side effect and always returns true, so the filter's result depends only on the
                // inner-exception check.
                static bool SetProjectError(Exception exception)
                {
                    ProjectData.SetProjectError(exception);
                    return true;
                }
                // A live, undisposed instance skips construction and is returned unchanged at the
                // end.
                if (Instance is null || Instance.IsDisposed)
                {
                    if (m_FormBeingCreated is object)
                    {
                        // If T is already being built on this thread, its constructor has read its
                        // own default-instance property again; throwing here stops endless
                        // recursion.
                        if (m_FormBeingCreated.ContainsKey(typeof(T)))
                            throw new InvalidOperationException(Utils.GetResourceString("WinForms_RecursiveFormCreate"));
                    }
                    else
                    {
                        m_FormBeingCreated = new Hashtable();
                    }
                    // Registers T before construction. Add would throw on a duplicate key, but the
                    // check above rules that out.
                    m_FormBeingCreated.Add(typeof(T), null);
                    try
                    {
                        try
                        {
                            // Calling new T() on a type parameter goes through reflection, so an
                            // exception from the form's constructor arrives wrapped in
                            // TargetInvocationException.
                            return new T();
                        }
                        catch (global::System.Reflection.TargetInvocationException ex) when (SetProjectError(ex) && ex.InnerException is object)
                        {
                            // Rethrows the constructor's own exception as the inner cause, with
                            // its message in the text. If there is no inner exception, the filter
                            // fails and the original exception propagates, though SetProjectError
                            // has still recorded it.
                            string resourceString = Utils.GetResourceString("WinForms_SeeInnerException", ex.InnerException.Message);
                            throw new InvalidOperationException(resourceString, ex.InnerException);
                        }
                    }
                    finally
                    {
                        // Removing the key even after a failure lets a later read construct T
                        // again instead of being reported as recursive.
                        m_FormBeingCreated.Remove(typeof(T));
                    }
                }
                return Instance;
            }

            [DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance) where T : Form
            {
                // The Form1 setter's early return guarantees a non-null instance here. The ref
                // parameter lets the caller's field be nulled directly.
                instance.Dispose();
                instance = default;
            }

            [DebuggerHidden()]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public MyForms() : base()
            {
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override bool Equals(object o)
            {
                // Forwards to object.Equals, which means reference equality; GetObjectValue only
                // copies a boxed value type.
                return base.Equals(RuntimeHelpers.GetObjectValue(o));
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override int GetHashCode()
            {
                return base.GetHashCode();
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            internal new Type GetType()
            {
                // Hides Object.GetType with new, so only calls made through a MyForms-typed
                // reference reach it.
                return typeof(MyForms);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override string ToString()
            {
                return base.ToString();
            }
        }

        [MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal sealed partial class MyWebServices
        {

            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden()]
            public override bool Equals(object o)
            {
                return base.Equals(RuntimeHelpers.GetObjectValue(o));
            }

            [DebuggerHidden()]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public override int GetHashCode()
            {
                return base.GetHashCode();
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            [DebuggerHidden()]
            internal new Type GetType()
            {
                return typeof(MyWebServices);
            }

            [DebuggerHidden()]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public override string ToString()
            {
                return base.ToString();
            }

            [DebuggerHidden()]
            private static T Create__Instance__<T>(T instance) where T : new()
            {
                // The proxy is built only when the field is null. Unlike the forms version, a
                // disposed instance is kept.
                if (instance is null)
                {
                    return new T();
                }

                return instance;
            }

            [DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance)
            {
                // Only drops the reference; the instance is not disposed.
                instance = default;
            }

            [DebuggerHidden()]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public MyWebServices() : base()
            {
            }
        }

        [ComVisible(false)]
        [EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal sealed partial class ThreadSafeObjectProvider<T> where T : new()
        {

            /// <summary>
            /// ThreadStatic gives each thread its own field, and because the field is static in a
            /// generic class, each T has a separate one. The field starts as null on every thread
            /// until GetInstance runs there.
            /// </summary>
            [ThreadStatic()]
            private static T m_ThreadStaticValue;

            internal T GetInstance
            {
                [DebuggerHidden()]
                get
                {
                    // The first access on a thread creates the object, and later accesses on that
                    // thread return the same one.
                    if (m_ThreadStaticValue is null)
                    {
                        m_ThreadStaticValue = new T();
                    }

                    return m_ThreadStaticValue;
                }
            }

            [DebuggerHidden()]
            [EditorBrowsable(EditorBrowsableState.Never)]
            public ThreadSafeObjectProvider() : base()
            {
            }
        }

        /// <summary>
        /// The provider object is shared by all threads, but the MyComputer it returns is per
        /// thread.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        private static readonly ThreadSafeObjectProvider<MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<MyComputer>();

        [global::System.ComponentModel.Design.HelpKeyword("My.Computer")]
        internal static MyComputer Computer
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                return m_ComputerObjectProvider.GetInstance;
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        private static readonly ThreadSafeObjectProvider<MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<MyApplication>();

        [global::System.ComponentModel.Design.HelpKeyword("My.Application")]
        internal static MyApplication Application
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                // Each thread gets its own MyApplication.
                return m_AppObjectProvider.GetInstance;
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();

        [global::System.ComponentModel.Design.HelpKeyword("My.User")]
        internal static global::Microsoft.VisualBasic.ApplicationServices.User User
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                return m_UserObjectProvider.GetInstance;
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        private static ThreadSafeObjectProvider<MyForms> m_MyFormsObjectProvider = new ThreadSafeObjectProvider<MyForms>();

        [global::System.ComponentModel.Design.HelpKeyword("My.Forms")]
        internal static MyForms Forms
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                // Because the provider is per thread, My.Forms, and with it the default Form1,
                // differs between threads.
                return m_MyFormsObjectProvider.GetInstance;
            }
        }

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        private static readonly ThreadSafeObjectProvider<MyWebServices> m_MyWebServicesObjectProvider = new ThreadSafeObjectProvider<MyWebServices>();

        [global::System.ComponentModel.Design.HelpKeyword("My.WebServices")]
        internal static MyWebServices WebServices
        {
            [global::System.Diagnostics.DebuggerHidden()]
            get
            {
                // Created on first access per thread, like the other providers.
                return m_MyWebServicesObjectProvider.GetInstance;
            }
        }
    }
}
