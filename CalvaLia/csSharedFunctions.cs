/*
 * Declares an internal class with only an empty public constructor.
 */
namespace CalvaLia
{
    class csSharedFunctions
    {
        public csSharedFunctions ()        {        }
        
    }
}
