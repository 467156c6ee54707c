rem Stand-in for the system's ReBoot.cmd, which restarts the machine: it only records that a restart was asked.
echo restart asked>> %GARSDir%\System\ReBoot.log
