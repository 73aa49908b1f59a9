namespace ContamBase.nsControls
{
    /// <summary>
    /// A control element of the project's control network.
    /// </summary>
    public class baseControl
    {
    }
}
