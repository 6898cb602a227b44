using System;
using IPC;

// Asks a running REcalc to come to the front, then sends it a message, and prints both answers.
class Program
{
    static void Main()
    {
        Console.WriteLine("BringRunningInstanceToFront(RECALC): " + IPCMessages.BringRunningInstanceToFront(IPCMessages.PROGRAM.RECALC));
        Console.WriteLine("SendMessageToRunningInstance(RECALC): " + IPCMessages.SendMessageToRunningInstance(IPCMessages.PROGRAM.RECALC, "open" + IPCMessages.splitString + "RE000001"));
    }
}
