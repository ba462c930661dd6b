/*
 * Gives each thread its own MyApplication object, created on first read through the same
 * thread-static provider pattern that backs the Computer, Forms and WebServices properties.
 */
namespace ComboBoxExample.My
{
    internal sealed partial class MyProject
    {
        private readonly static ThreadSafeObjectProvider<global::ComboBoxExample.My.MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<global::ComboBoxExample.My.MyApplication>();

        [global::System.Diagnostics.DebuggerHidden()]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Application")]
        internal static global::ComboBoxExample.My.MyApplication Application
        {
            get { return m_AppObjectProvider.GetInstance; }
        }
    }
}
