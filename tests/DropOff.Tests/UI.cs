using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

/// <summary>
/// tests/Shared/UI.vb in C#: closes the modal windows a test opens, as a user would. A timer on the
/// UI thread waits for the named form to show, lets the test act on it, then clicks the named button.
/// </summary>
public static class UI {

    private static readonly Queue<Tuple<string, Action<Form>, string>> steps = new Queue<Tuple<string, Action<Form>, string>>();
    private static Timer tick;

    /// <summary>Queues a step: when a form named formName is shown, run act on it, then click buttonName.</summary>
    public static void OnForm(string formName, Action<Form> act, string buttonName) {
        steps.Enqueue(Tuple.Create(formName, act, buttonName));
        if (tick == null) {
            tick = new Timer { Interval = 150 };
            tick.Tick += tick_Tick;
        }
        tick.Start();
    }

    /// <summary>The steps not yet run (0 once every window was closed).</summary>
    public static int Pending { get { return steps.Count; } }

    public static void Reset() {
        steps.Clear();
        if (tick != null) tick.Stop();
    }

    /// <summary>The control named name on form f, found at any depth.</summary>
    public static T Find<T>(Form f, string name) where T : Control {
        return (T)f.Controls.Find(name, true)[0];
    }

    private static void tick_Tick(object sender, EventArgs e) {
        if (steps.Count == 0) {
            tick.Stop();
            return;
        }
        var step = steps.Peek();
        foreach (Form f in Application.OpenForms) {
            if (f.Visible && (f.Name == step.Item1 || f.GetType().Name == step.Item1)) {
                steps.Dequeue();
                if (step.Item2 != null) step.Item2(f);
                var button = (IButtonControl)f.Controls.Find(step.Item3, true)[0];
                // Posted, not run here: a click that opens a modal window would block this tick.
                f.BeginInvoke(new MethodInvoker(button.PerformClick));
                return;
            }
        }
    }
}
