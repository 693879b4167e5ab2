#!/usr/bin/env bash
# Builds the solution and runs the xunit tests under Mono inside xvfb-run.
set -euo pipefail
cd "$(dirname "$0")/.."
root=$(pwd)
dotnet build OTIIS.sln -nologo -v q
export MONO_IOMAP=all
# The stand-ins the tests talk to, on 127.0.0.1.
pids=()
export DOCGEN_STORE=${DOCGEN_STORE:-$(mktemp -d)}
dbdir=$(mktemp -d)
cleanup() { kill "${pids[@]}" 2>/dev/null || true; "$root/stubs/SqlServer/stop.sh" "$dbdir" >/dev/null 2>&1 || true; }
trap cleanup EXIT
stubs/SqlServer/start.sh "$dbdir" > "$dbdir.log" 2>&1 || { cat "$dbdir.log"; exit 1; }
stubs/DocGenServer/start.sh "$DOCGEN_STORE" 18080 3 > "$DOCGEN_STORE.log" 2>&1 & pids+=($!)
stubs/UpdateServer/start.sh 18081 > "$DOCGEN_STORE.update.log" 2>&1 & pids+=($!)
stubs/WorkSmart/start.sh "$dbdir/worksmart" 18083 > "$dbdir.worksmart.log" 2>&1 & pids+=($!)
stubs/PhoneSystem/start.sh "$dbdir/phone" 18084 > "$dbdir.phone.log" 2>&1 & pids+=($!)
stubs/PaymentGateway/start.sh 18085 > "$dbdir.gateway.log" 2>&1 & pids+=($!)
export MAIL_DIR=$dbdir/mail
stubs/MailServer/start.sh "$MAIL_DIR" 18025 > "$dbdir.mail.log" 2>&1 & pids+=($!)
export PRINT_QUEUE_DIR=$dbdir/print
stubs/PrintQueue/start.sh "$PRINT_QUEUE_DIR" > "$dbdir.print.log" 2>&1
for port in 18080 18081 18083 18084 18085 18025; do
  for i in $(seq 100); do (exec 3<>"/dev/tcp/127.0.0.1/$port") 2>/dev/null && break; sleep 0.2; done
done
cd tests/bin/Debug/net48
# the print stand-in libshell32.so beside VelveTia.exe, also when xunit loads a shadow copy of it
export LD_LIBRARY_PATH=$(pwd)
set +e
# The test classes that make a DocGen SOAP client run each in a process of their own: under Mono,
# once a SOAP client exists in the runner's app domain, ConfigurationManager.AppSettings reads empty.
soap="Tests.DocGenLibTests Tests.JobsOPTests Tests.JobsStartUpTests Tests.JobsClientTests"
xvfb-run -a mono runner/xunit.console.exe Tests.dll $(printf -- '-noclass %s ' $soap) -parallel none -xml results.xml "$@" | tee output.txt
rc=${PIPESTATUS[0]}
for c in $soap; do
  xvfb-run -a mono runner/xunit.console.exe Tests.dll -class $c -parallel none -xml results-$c.xml "$@" | tee -a output.txt
  r=${PIPESTATUS[0]}; [ $rc -ne 0 ] || rc=$r
done
set -e
sed -n 's/.*Total: \([0-9]*\), Errors: \([0-9]*\), Failed: \([0-9]*\), Skipped: \([0-9]*\).*/\1 \2 \3 \4/p' output.txt |
  awk '{t+=$1; e+=$2; f+=$3; s+=$4} END {printf "%d passed, %d failed, %d skipped\n", t-e-f-s, f+e, s}'
exit $rc
