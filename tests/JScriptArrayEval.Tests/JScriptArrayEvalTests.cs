/*
 * Checks that JScriptArrayEval returns the ArrayList its script builds, and that a script yielding
 * anything else throws InvalidCastException while the same instance keeps working.
 */
using System;
using System.Collections;
using Microsoft.JScript;
using Xunit;

public class JScriptArrayEvalTests
{
    [Fact]
    public void Evaluate_ReturnsTheArrayListThatTheTextBuilds()
    {
        ArrayList items = new JScriptArrayEval().Evaluate(
            "var a = new System.Collections.ArrayList(); a.Add('x'); a.Add(evalString.length); a");
        // 83 is the length of this very text, read through evalString; script numbers come back as
        // doubles.
        Assert.Equal(new object[] { "x", 83.0 }, items.ToArray());
    }

    [Fact]
    public void Evaluate_OtherValueFailsWithTheCastAndTheEvaluatorStaysUsable()
    {
        JScriptArrayEval eval = new JScriptArrayEval();
        Assert.Throws<InvalidCastException>(() => eval.Evaluate("[1, 2]"));
        // After the failed cast the scope stack's top is the GlobalScope again, so the method's
        // stack frame was popped.
        Assert.IsType<GlobalScope>(((INeedEngine)eval).GetEngine().ScriptObjectStackTop());
        Assert.Equal(new object[] { "y" }, eval.Evaluate("var b = new System.Collections.ArrayList(); b.Add('y'); b").ToArray());
    }
}
