namespace ContamBase
{
    /// <summary>
    /// A CONTAM project. The readers report their errors through MessagePasser.
    /// </summary>
    public class clsProject
    {
        public static ContamMessagePasser MessagePasser = new ContamMessagePasser();
    }
}
