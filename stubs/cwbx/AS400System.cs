// Stand-in for IBM i Access's COM class cwbx.AS400System (no IBM i here). It keeps each
// user's password per system in memory: a user's first sign-on sets it, a wrong one is refused,
// ChangePassword replaces it.
using System;
using System.Collections.Generic;

namespace cwbx
{
    public class AS400System
    {
        private static readonly Dictionary<string, string> Claves = new Dictionary<string, string>();
        private string sistema = "";
        private bool conectado;

        public string UserID { get; set; } = "";
        public string Password { get; set; } = "";

        public void Define(string systemName) { sistema = (systemName ?? "").Trim().ToUpper(); }

        private string Llave(string user) { return sistema + "/" + (user ?? "").Trim().ToUpper(); }

        public void Connect(cwbcoServiceEnum service)
        {
            if (sistema.Length == 0) throw new InvalidOperationException("AS400System: system not defined");
            string clave;
            if (Claves.TryGetValue(Llave(UserID), out clave) && clave != Password)
                throw new UnauthorizedAccessException("AS400System: password not valid for " + UserID);
            Claves[Llave(UserID)] = Password;
            conectado = true;
        }

        public void ChangePassword(string userID, string oldPassword, string newPassword)
        {
            if (!conectado) throw new InvalidOperationException("AS400System: not connected");
            string clave;
            if (Claves.TryGetValue(Llave(userID), out clave) && clave != oldPassword)
                throw new UnauthorizedAccessException("AS400System: password not valid for " + userID);
            if (string.IsNullOrEmpty(newPassword)) throw new ArgumentException("AS400System: new password empty");
            Claves[Llave(userID)] = newPassword;
        }

        public void Disconnect(cwbcoServiceEnum service) { conectado = false; }
    }

    /// <summary>Stand-in for the COM parameter list of a program call; nothing here calls a program.</summary>
    public class ProgramParameters
    {
    }
}
