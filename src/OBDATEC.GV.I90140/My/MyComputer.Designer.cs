#pragma warning disable 1591

namespace OBDATEC.GV.I90140.My {
    
    /// <summary>
    /// Microsoft Visual Basic の My.Computer Designer からのクラスです。
    /// </summary>
    /// <remarks>
    /// このクラスは My.Computer の動作を提供するために自動生成されています。
    /// 
    /// このファイルに変更を加える必要がある場合は、.vb ファイルをご覧ください。
    /// </remarks>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
    internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer {
        [global::System.Diagnostics.DebuggerHiddenAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        public MyComputer() {
        }
    }
}
