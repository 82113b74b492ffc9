/*
 * Internal, editor-hidden subclass of the Visual Basic Computer device class whose empty
 * constructor adds nothing to the base; warning 1591 is muted around it.
 */
#pragma warning disable 1591

namespace Jalnorex.Ixvorio.Zai.Ft.Data.My {
    [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
        [System.Diagnostics.DebuggerHidden]
        [System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)]
        public MyComputer() {
        }
    }
}
#pragma warning restore 1591
