namespace Tipos_de_datos
{
    /// <summary>
    /// One row of the town planning compliance table (Cumplimiento_normativa_urb): the parameter,
    /// what the regulation asks and what the project gives. It is a class, so the list control and
    /// the row control that edits it share the same record.
    /// </summary>
    public class Clase_parametro_urbanistico
    {
        /// <summary>
        /// Parametro urbanistico (altura, ocupacion, ...).
        /// </summary>
        public string Parametro;
        /// <summary>
        /// Valor que fixa a normativa.
        /// </summary>
        public string Normativa;
        /// <summary>
        /// Valor do proxecto.
        /// </summary>
        public string Proxecto;
        /// <summary>
        /// Posicion do parametro na lista.
        /// </summary>
        public int Posicion_parametro;
    }
}
