using System;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace CsTests
{
    /// <summary>
    /// Opens a part's main window the way the part starts: through its own My.Application where it
    /// has one, else as its Main does, and then shows and drives it on the test's thread.
    /// </summary>
    internal static class Program
    {
        internal static Form OpenMainForm(Type formType)
        {
            SynchronizationContext.SetSynchronizationContext(new WindowsFormsSynchronizationContext());
            Form main;
            Type appType = formType.Assembly.GetType(formType.Namespace + ".My.MyApplication");
            if (appType == null)
            {
                main = (Form)Activator.CreateInstance(formType);
            }
            else
            {
                object app = Activator.CreateInstance(appType);
                const BindingFlags flags = BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public;
                appType.GetMethod("OnCreateMainForm", flags).Invoke(app, null);
                main = (Form)appType.GetProperty("MainForm", flags).GetValue(app);
            }
            main.Show();
            Application.DoEvents();
            return main;
        }

        internal static T Find<T>(Control owner, string name) where T : Control
        {
            return (T)owner.Controls.Find(name, true)[0];
        }

        /// <summary>Pumps messages until the condition holds, for ten seconds at the most.</summary>
        internal static bool WaitFor(Func<bool> condition, int milliseconds = 10000)
        {
            DateTime until = DateTime.Now.AddMilliseconds(milliseconds);
            while (!condition())
            {
                if (DateTime.Now > until) return false;
                Application.DoEvents();
                Thread.Sleep(10);
            }
            return true;
        }
    }
}
