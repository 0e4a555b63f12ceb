/*
 * Stand-in for the two kernel32.dll console calls of the program (AllocConsole, FreeConsole),
 * which do not exist off Windows. Built into a shared library and put in front with LD_PRELOAD,
 * where Mono's lookup of kernel32.dll finds them. The program's console is then the terminal it
 * was started from, which has nothing to create or free: both calls succeed (TRUE).
 */
int AllocConsole(void) { return 1; }

int FreeConsole(void) { return 1; }
