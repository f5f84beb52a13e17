/*
 * Declares the console entry point of the batch assembly.
 */
namespace lanrinia.jallator.agent.batch
{
    using lanrinia.jallator.translate.common.department.v1_0.utility;

    internal class Program
    {

        private static void Main(string[] args)
        {
        }



    }


}
