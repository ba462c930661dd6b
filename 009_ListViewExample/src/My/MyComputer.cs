/*
 * Wraps the Visual Basic Computer object in a project type that MyProject.Computer creates lazily,
 * one per thread, through this parameterless constructor.
 */
namespace ListViewExample.My
{
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
    internal partial class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
    {

        [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Diagnostics.DebuggerHidden()]
        public MyComputer() : base()
        {
        }
    }

}
