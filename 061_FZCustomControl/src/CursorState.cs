/*
 * Declares a three-value enumeration of cursor states.
 */
namespace FZ_CustomControl
{
    public enum CursorState
    {
        /// <summary>
        /// As the first member it equals zero, so it is the default value.
        /// </summary>
        Default,
        Hand,
        Grip,
    }
}
