' The updater (actualizacion2041) labels the controls of the licence window it shows.
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("actualizacion2041")>
