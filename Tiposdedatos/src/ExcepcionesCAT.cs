/*
 * Holds a single prebuilt exception whose message says a new version exists.
 */
using System;

namespace Tipos_de_datos
{
    public class ExcepcionesCAT
    {
        public Exception excepcionNovaVersion;

        public ExcepcionesCAT()
        {
            // Each instance builds its own exception once.
            excepcionNovaVersion = new Exception("Existe unha nova version");
        }
    }
}
