using System.ComponentModel;

namespace LuceneUI
{
    /// <summary>The container that holds the tray's components and disposes them with it.</summary>
    public class ControlContainer : Container
    {
    }
}
