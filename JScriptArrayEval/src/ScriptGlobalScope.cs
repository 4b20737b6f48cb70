/*
 * Global scope that shares its parent's engine; its global code does nothing and returns null.
 */
using System.Runtime.CompilerServices;

[CompilerGlobalScope()]
public class ScriptGlobalScope : Microsoft.JScript.GlobalScope
{
    public ScriptGlobalScope(Microsoft.JScript.GlobalScope parent) :
            base(parent, parent.engine)
    {
    }
    
    public object GlobalCode()
    {
        return null;
    }
}
