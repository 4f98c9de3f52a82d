using System.CodeDom.Compiler;
using System.ComponentModel;

namespace Controller_Text.My
{
    [GeneratedCode("MyTemplate", "11.0.0.0")]
    [EditorBrowsable(EditorBrowsableState.Never)]
    internal partial class MyComputer : Microsoft.VisualBasic.Devices.Computer
    {
    }
}
