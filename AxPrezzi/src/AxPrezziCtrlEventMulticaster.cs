namespace AxPrezzi
{
    /// <summary>
    /// Sink that AxPrezziCtrl connects to the control's event interface; the control raises no
    /// event that the wrapper forwards.
    /// </summary>
    public class AxPrezziCtrlEventMulticaster : Prezzi.__PrezziCtrl
    {
        private AxPrezziCtrl parent;

        public AxPrezziCtrlEventMulticaster(AxPrezziCtrl parent)
        {
            this.parent = parent;
        }
    }
}
