/*
 * Gives this partial class an explicit parameterless constructor that does nothing.
 */
namespace SoftwareZator
{
    public partial class ClassProjet
    {
        public ClassProjet()
        {
        }
    }
}
