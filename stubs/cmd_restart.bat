#!/bin/sh
# Stand-in for the restart batch file (cmd_restart.bat), which is not part of this project: logs its name and arguments to launched.log.
echo "$(basename "$0") $*" >> launched.log
