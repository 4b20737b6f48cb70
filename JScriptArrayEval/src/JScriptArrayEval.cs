/*
 * Runs a JScript source string on a VsaEngine and returns the result as an ArrayList. Evaluate
 * pushes a stack frame, evaluates, copies the frame's slots back and pops it. GetEngine creates
 * the engine on first use unless SetEngine supplied one; the engine field is not serialized, so a
 * deserialized instance creates a new engine.
 */
using System;
using Microsoft.JScript;
using Microsoft.JScript.Vsa;
using System.CodeDom.Compiler;
using System.Collections;

[Serializable()]
public class JScriptArrayEval : Microsoft.JScript.INeedEngine
{
    [System.NonSerialized()]
    private Microsoft.JScript.Vsa.VsaEngine m_Engine;
    
    [JSFunction(JSFunctionAttributeEnum.HasStackFrame)]
    public virtual System.Collections.ArrayList Evaluate(string evalString)
    {
        System.Collections.ArrayList returnValue = null;
        // Slot 0 holds evalString and slot 1 the return value; the localVars reads and writes
        // below depend on these indexes.
        StackFrame.PushStackFrameForMethod(this, new JSLocalField[] {new JSLocalField("evalString", typeof(string).TypeHandle, 0), new JSLocalField("return value", typeof(ArrayList).TypeHandle, 1)}, ((INeedEngine)this).GetEngine());
        try
        {
            object[] stackFrame = ((StackFrame)(((INeedEngine)this).GetEngine().ScriptObjectStackTop())).localVars;
            stackFrame[0] = evalString;
            stackFrame[1] = returnValue;
            // The cast throws InvalidCastException when the script yields a value that is not an
            // ArrayList; a null result passes through.
            ArrayList ret = (ArrayList)(Microsoft.JScript.Eval.JScriptEvaluate(evalString, ((INeedEngine)this).GetEngine()));
            // The frame is fetched again after evaluation and read back into the locals before the
            // result is stored.
            stackFrame = ((StackFrame)(((INeedEngine)this).GetEngine().ScriptObjectStackTop())).localVars;
            evalString = Microsoft.JScript.Convert.ToString(stackFrame[0], true);
            returnValue = (ArrayList)(stackFrame[1]);
            returnValue = ret;
            stackFrame = ((StackFrame)(((INeedEngine)this).GetEngine().ScriptObjectStackTop())).localVars;
            stackFrame[0] = evalString;
            stackFrame[1] = returnValue;
        }
        finally
        {
            ((INeedEngine)this).GetEngine().PopScriptObject();
        }
        return returnValue;
    }
    
    private void InitializeInstance()
    {
    }
    
    Microsoft.JScript.Vsa.VsaEngine Microsoft.JScript.INeedEngine.GetEngine()
    {
        if ((m_Engine == null))
        {
            m_Engine = Microsoft.JScript.Vsa.VsaEngine.CreateEngineWithType(typeof(JScriptArrayEval).TypeHandle);
        }
        return m_Engine;
    }
    
    void Microsoft.JScript.INeedEngine.SetEngine(Microsoft.JScript.Vsa.VsaEngine engine)
    {
        m_Engine = engine;
    }
    
    public JScriptArrayEval()
    {
        InitializeInstance();
    }
    
    static JScriptArrayEval()
    {
    }
}
