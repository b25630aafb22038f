// Stand-in for the Windows API Code Pack's taskbar (Microsoft.WindowsAPICodePack.Taskbar): thumbnail
// buttons, progress and overlay are held as told; there is no Windows taskbar here to show them.
using System;
using System.Collections.Generic;
using System.Drawing;

namespace Microsoft.WindowsAPICodePack.Taskbar
{
    public enum TaskbarProgressBarState { NoProgress, Normal, Paused }

    public class ThumbnailToolbarButton
    {
        public ThumbnailToolbarButton(Icon icon, string tooltip) { Icon = icon; Tooltip = tooltip; }

        public Icon Icon { get; set; }
        public string Tooltip { get; set; }
        public bool Visible { get; set; } = true;
#pragma warning disable 67 // only a taskbar click would raise it
        public event EventHandler Click;
#pragma warning restore 67
    }

    public class ThumbnailToolbarManager
    {
        readonly Dictionary<IntPtr, ThumbnailToolbarButton[]> toolbars = new Dictionary<IntPtr, ThumbnailToolbarButton[]>();

        // A window's buttons can be added once only.
        public void AddButtons(IntPtr windowHandle, params ThumbnailToolbarButton[] buttons)
        {
            if (toolbars.ContainsKey(windowHandle)) throw new InvalidOperationException("The window's thumbnail buttons were already added.");
            toolbars[windowHandle] = buttons;
        }
    }

    public class TaskbarManager
    {
        TaskbarManager() { }

        public static TaskbarManager Instance { get; } = new TaskbarManager();

        public ThumbnailToolbarManager ThumbnailToolbars { get; } = new ThumbnailToolbarManager();

        internal int ProgressValue { get; private set; }
        internal int ProgressMaximum { get; private set; }
        internal TaskbarProgressBarState ProgressState { get; private set; }
        internal Icon OverlayIcon { get; private set; }
        internal string OverlayText { get; private set; }

        public void SetProgressValue(int value, int maximum) { ProgressValue = value; ProgressMaximum = maximum; }

        public void SetProgressState(TaskbarProgressBarState state) => ProgressState = state;

        public void SetProgressState(TaskbarProgressBarState state, IntPtr windowHandle) => ProgressState = state;

        public void SetOverlayIcon(IntPtr windowHandle, Icon icon, string accessibilityText) { OverlayIcon = icon; OverlayText = accessibilityText; }
    }
}
