/*
 * Gives My.User: each thread that reads it gets its own ApplicationServices.User, made on that
 * thread's first read through the provider's thread-static field.
 */
namespace ComboBoxExample.My
{
    internal sealed partial class MyProject
    {
        private readonly static ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();

        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.User")]
        internal static global::Microsoft.VisualBasic.ApplicationServices.User User
        {
            get { return m_UserObjectProvider.GetInstance; }
        }
    }
}
