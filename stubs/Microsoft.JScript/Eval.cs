// Stand-in for Microsoft.JScript.Eval and Microsoft.JScript.Convert (JScript .NET), which Mono lacks
// and no registry serves. The text is evaluated by Jint, on the engine's own Jint engine.
using System.Globalization;
using Microsoft.JScript.Vsa;

namespace Microsoft.JScript
{
    public static class Eval
    {
        // Evaluates the text with the top stack frame's locals visible by their names, writes what the
        // text left in them back to their slots, and returns the text's value as a .NET object.
        public static object JScriptEvaluate(object source, VsaEngine engine)
        {
            StackFrame frame = engine.ScriptObjectStackTop() as StackFrame;
            if (frame != null)
            {
                foreach (JSLocalField field in frame.Fields)
                {
                    engine.Script.SetValue(field.Name, frame.localVars[field.Slot]);
                }
            }
            object value = engine.Script.Evaluate(Convert.ToString(source, true)).ToObject();
            if (frame != null)
            {
                foreach (JSLocalField field in frame.Fields)
                {
                    frame.localVars[field.Slot] = engine.Script.GetValue(field.Name).ToObject();
                }
            }
            return value;
        }
    }

    public static class Convert
    {
        // Every conversion here is allowed, so explicitOK changes nothing.
        public static string ToString(object value, bool explicitOK)
        {
            return System.Convert.ToString(value, CultureInfo.InvariantCulture);
        }
    }
}
