#!/bin/bash
# Starts the device stand-ins, then the program under Mono (LD_PRELOAD pty shim, MONO_IOMAP=all, Xvfb
# when there is no DISPLAY). Serial lines (program's end -> device): /dev/ttyS80 terminal echo,
# ttyS81 Modbus RTU, ttyS82 Modbus ASCII, ttyS83 FX3U port, ttyS84 older FX port, ttyS85 HD-200M,
# ttyS86 ZhenZhan meter (socat pty pairs, device ends in /tmp/stubs). TCP on 127.0.0.1: 502 Modbus TCP,
# 10000 MC protocol 1E ASCII, 2300 text echo.
#   --stubs-only  start the stand-ins alone and return once they listen
#   --stop        stop the stand-ins started here
#   --test        build and run the tests against the stand-ins, then stop them
# stubs/ goes on the PATH for the cmd.exe stand-in; the shim also maps the forms' backslash paths.
cd "$(dirname "$0")/.." || exit 1
S=$PWD/stubs R=/tmp/stubs
if [ -f $R/pids ]; then kill $(cat $R/pids) 2>/dev/null; sleep 0.5; fi
rm -f $R/pids
[ "$1" = --stop ] && exit 0
mkdir -p $R
gcc -shared -fPIC -o $S/ptyshim.so $S/ptyshim.c -ldl || exit 1
dotnet build $S/Devices -o $S/Devices/bin -nologo -v q > $R/build.log 2>&1 || { cat $R/build.log; exit 1; }
for n in 0 1 2 3 4 5 6; do
  rm -f /dev/ttyS8$n $R/ttyS8$n
  socat pty,raw,echo=0,link=/dev/ttyS8$n pty,raw,echo=0,link=$R/ttyS8$n < /dev/null > $R/socat8$n.log 2>&1 &
  echo $! >> $R/pids
done
for n in 0 1 2 3 4 5 6; do until [ -e /dev/ttyS8$n ] && [ -e $R/ttyS8$n ]; do sleep 0.1; done; done
mono $S/Devices/bin/Devices.exe < /dev/null > $R/devices.log 2>&1 &
D=$!
echo $D >> $R/pids
for p in 502 10000 2300; do
  until (exec 3<> /dev/tcp/127.0.0.1/$p) 2> /dev/null; do
    kill -0 $D 2> /dev/null || { cat $R/devices.log; exit 1; }
    sleep 0.2
  done
done
echo "stand-ins ready: /dev/ttyS80-86, 127.0.0.1:502, 10000, 2300"
[ "$1" = --stubs-only ] && exit 0
export PATH=$S:$PATH
if [ "$1" = --test ]; then
  dotnet build tests/WindowsApp1.Tests -nologo -v q || { bash $S/start.sh --stop; exit 1; }
  # Mono's test host may not exit while a form's port thread sits in native code: the results are
  # read from the log once xunit has finished, then this run's process group (xvfb-run, its Xvfb,
  # dotnet test and its test host) is stopped.
  LD_PRELOAD=$S/ptyshim.so MONO_IOMAP=all setsid xvfb-run -a dotnet test tests/WindowsApp1.Tests --no-build \
    --logger "console;verbosity=normal" > $R/test.log 2>&1 &
  T=$!
  until grep -q "Finished: *WindowsApp1.Tests" $R/test.log || ! kill -0 $T 2> /dev/null; do sleep 2; done
  sleep 5; kill -- -$T 2> /dev/null; cat $R/test.log
  p=$(grep -cE "^ +Passed " $R/test.log); f=$(grep -cE "^ +Failed " $R/test.log)
  echo "$p passed, $f failed"
  bash $S/start.sh --stop; [ "$f" = 0 ] && [ "$p" -gt 0 ]; exit $?
fi
dotnet build src/WindowsApp1.vbproj -nologo -v q || exit 1
cd src/bin/Debug/net48 || exit 1
export LD_PRELOAD=$S/ptyshim.so MONO_IOMAP=all
if [ -n "$DISPLAY" ]; then exec mono WindowsApp1.exe; else exec xvfb-run -a mono WindowsApp1.exe; fi
